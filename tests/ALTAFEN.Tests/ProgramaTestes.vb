''' <summary>
''' Builds the program's application object, calls its non-public OnCreateMainForm through
''' reflection and reads the resulting MainForm. It then checks that the shown window's menu bar has
''' exactly these five items in this order.
''' </summary>
Public Class ProgramaTestes
    Inherits Tela

    <Fact>
    Public Sub JanelaPrincipalAbreComOsCincoMenus()
        Executa(
            Sub()
                Dim app As New ALTAFEN.My.MyApplication
                app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
                Dim principal As Form = app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app)
                principal.Show()
                Assert.Equal({"Normas", "Faltas", "Itens de Infraestrutura", "Equipamentos", "Provas Práticas Eletrônicas"}, principal.MainMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
            End Sub)
    End Sub
End Class
