Imports System.Configuration
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The service stand-in of the whole run, on a free loopback port pointed at through the settings
''' (its records are shared, so each test works on records that no other test changes); ended
''' with the run.
''' </summary>
Public Class ServidorDeTestes
    Implements IDisposable
    Private ReadOnly Processo As Process

    Public Sub New()
        Dim porta As Integer = PortaLivre()
        Processo = Process.Start(New ProcessStartInfo("mono", "ProvasServidor.exe " & porta) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        Processo.StandardOutput.ReadLine()
        Processo.BeginErrorReadLine()
        Tela.Configura("provas", "http://127.0.0.1:" & porta & "/provas/")
        Tela.Configura("sca", "http://127.0.0.1:" & porta & "/sca/")
        Tela.Configura("TeltalixLogado", "False")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Processo.Kill()
        Processo.WaitForExit()
    End Sub

    Private Shared Function PortaLivre() As Integer
        Dim ouvinte As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ouvinte.Start()
        PortaLivre = CType(ouvinte.LocalEndpoint, Net.IPEndPoint).Port
        ouvinte.Stop()
    End Function
End Class

<CollectionDefinition("Telas")>
Public Class Telas
    Implements ICollectionFixture(Of ServidorDeTestes)
End Class

''' <summary>
''' Base of the tests: each test runs its steps on the UI thread. Dialogs are answered by steps
''' queued with Quando/Responde, which a timer applies as the dialogs open.
''' </summary>
<Collection("Telas")>
Public MustInherit Class Tela
    Private ReadOnly mPassos As New Queue(Of Tuple(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly mTratados As New HashSet(Of Form)
    Protected ReadOnly Mensagens As New List(Of String)
    Private ReadOnly Inesperadas As New List(Of String)
    Private mErroPasso As Exception

    Friend Shared Sub Configura(ByVal chave As String, ByVal valor As String)
        Dim mapa As New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim cfg As Configuration = ConfigurationManager.OpenMappedExeConfiguration(mapa, ConfigurationUserLevel.None)
        cfg.AppSettings.Settings.Remove(chave)
        cfg.AppSettings.Settings.Add(chave, valor)
        cfg.Save()
    End Sub

    ' One UI thread with its message loop serves every test, as one program would.
    Private Shared ReadOnly Despachante As Control = IniciaFioDaTela()

    Private Shared Function IniciaFioDaTela() As Control
        Dim pronto As New Threading.ManualResetEvent(False)
        Dim controle As Control = Nothing
        Dim fio As New Threading.Thread(
            Sub()
                ' The program's start comes first, with its settings for the UI thread.
                Dim programa As New ALTAFEN.My.MyApplication
                controle = New Control
                controle.CreateControl()
                pronto.Set()
                Application.Run()
            End Sub) With {.IsBackground = True}
        fio.SetApartmentState(Threading.ApartmentState.STA)
        fio.Start()
        pronto.WaitOne()
        Return controle
    End Function

    ''' <summary>Runs the steps on the UI thread, then waits for every queued dialog step.</summary>
    Protected Sub Executa(ByVal acao As Action)
        Dim erro As Exception = Nothing
        Dim feito As New Threading.ManualResetEvent(False)
        Despachante.BeginInvoke(New MethodInvoker(
            Sub()
                Atual = Me
                Dim relogio As New Timer With {.Interval = 50}
                AddHandler relogio.Tick, AddressOf Tique
                relogio.Start()
                Try
                    acao()
                    Aguarda(Function() mPassos.Count = 0, "diálogos esperados")
                Catch ex As Exception
                    erro = ex
                Finally
                    relogio.Dispose()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                    feito.Set()
                End Try
            End Sub))
        If Not feito.WaitOne(60000) Then Throw New TimeoutException("a tela não terminou")
        If mErroPasso IsNot Nothing Then erro = mErroPasso
        If erro IsNot Nothing Then Throw New Exception(erro.ToString() & String.Join(" | ", Inesperadas), erro)
        Assert.Empty(Inesperadas)
    End Sub

    ''' <summary>Pumps messages until the condition holds.</summary>
    Protected Shared Sub Aguarda(ByVal condicao As Func(Of Boolean), ByVal oQue As String)
        Dim limite As Date = Now.AddSeconds(15)
        Do Until condicao()
            If Now > limite Then Throw New TimeoutException("esperando " & oQue & " [" & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & "/" & f.Visible)) & "]")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Queues a step for the next form of type T that opens.</summary>
    Protected Sub Quando(Of T As Form)(ByVal passo As Action(Of T))
        mPassos.Enqueue(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T, Sub(f) passo(CType(f, T))))
    End Sub

    ''' <summary>Queues a step for the next window with that title.</summary>
    Protected Sub QuandoTitulo(ByVal titulo As String, ByVal passo As Action(Of Form))
        mPassos.Enqueue(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) f.Text = titulo, passo))
    End Sub

    ''' <summary>Queues the answer to the next message box; its text goes to Mensagens.</summary>
    Protected Sub Responde(Optional ByVal resposta As DialogResult = DialogResult.OK)
        mPassos.Enqueue(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f)
                Mensagens.Add(TextoMensagem(f))
                f.DialogResult = resposta
            End Sub))
    End Sub

    Private Shared Atual As Tela

    ' Applies the next step to the form it waits for; a message box that no step waits for is
    ' closed and kept in Inesperadas, so that the test fails with its text.
    Private Sub Tique(ByVal sender As Object, ByVal e As EventArgs)
        If Atual IsNot Me Then Return
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            If Not f.Visible OrElse mTratados.Contains(f) Then Continue For
            If mPassos.Count > 0 AndAlso mPassos.Peek().Item1.Invoke(f) Then
                mTratados.Add(f)
                Dim passo As Action(Of Form) = mPassos.Dequeue().Item2
                ' Run from the message queue, so that the timer goes on while the step waits on a dialog.
                f.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            passo(f)
                        Catch ex As Exception
                            mErroPasso = If(mErroPasso, ex)
                            f.Close()
                        End Try
                    End Sub))
                Return
            ElseIf f.GetType().Name = "MessageBoxForm" Then
                mTratados.Add(f)
                Inesperadas.Add(TextoMensagem(f))
                f.DialogResult = DialogResult.Cancel
                Return
            End If
        Next
    End Sub

    Private Shared Function TextoMensagem(ByVal f As Form) As String
        Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
    End Function

    ''' <summary>Opens the main window and clicks its menu item.</summary>
    Protected Shared Sub ClicaMenu(ByVal item As String)
        Dim principal As New ALTAFEN.FrmPrincipal
        principal.Show()
        Application.DoEvents()
        principal.MainMenuStrip.Items(item).PerformClick()
    End Sub

    ''' <summary>Clicks the main window's menu item and gives the form of type T it opened.</summary>
    Protected Shared Function AbreDoMenu(Of T As Form)(ByVal item As String) As T
        ClicaMenu(item)
        Aguarda(Function() Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible), GetType(T).Name)
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Deletes the list's first row, answering the question asked; the row stays, Inativo,
    ''' with Editar and Excluir disabled.</summary>
    Protected Sub ExcluiPrimeiraLinha(ByVal lista As PRInfraStr.Controls.Listas.prDataGrid, ByVal pergunta As String)
        lista.SelecionarLinha(0)
        Clica(lista, "mnuPRLObjExcluir")
        Assert.Equal(pergunta, Mensagens.Single())
        Assert.Equal("Inativo", Celula(lista, 0, "tpSituacao"))
        Assert.False(lista.getItemMenu("mnuPRLObjEditar").Enabled)
        Assert.False(lista.getItemMenu("mnuPRLObjExcluir").Enabled)
    End Sub

    Protected Shared Sub Clica(ByVal pai As Control, ByVal nome As String)
        Controle(Of Button)(pai, nome).PerformClick()
    End Sub

    ''' <summary>The text of a cell of the list's grid.</summary>
    Protected Shared Function Celula(ByVal lista As PRInfraStr.Controls.Listas.prDataGrid, ByVal linha As Integer, ByVal coluna As String) As String
        Return CStr(Grade(lista).Rows(linha).Cells(coluna).Value)
    End Function

    ''' <summary>The control named so among the form's (or control's) descendants.</summary>
    Protected Shared Function Controle(Of T As Control)(ByVal pai As Control, ByVal nome As String) As T
        Return CType(pai.Controls.Find(nome, True).First(), T)
    End Function

    ''' <summary>The grid inside a list control.</summary>
    Protected Shared Function Grade(ByVal lista As PRInfraStr.Controls.Listas.prDataGrid) As DataGridView
        Return lista.Controls.OfType(Of DataGridView)().First()
    End Function

End Class
