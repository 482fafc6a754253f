' Stand-in for the maker's framework PRInfraStr, which can't be had: the input controls that
' ALTAFEN's forms use, each a label on the left and its field from LeftControl on.
Namespace PRInfraStr.Controls

    Public Enum TipoDigitacao
        Todos
        Descricao
        AlfaNum
        Alfanumerico
        Inteiro
        Numerico
    End Enum

    Public Class prBaseRotulo
        Inherits UserControl

        Private ReadOnly lbl As New Label With {.TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly mCampo As Control
        Private mLeftControl As Integer

        Protected Sub New(ByVal campo As Control)
            mCampo = campo
            Controls.Add(mCampo)
            Controls.Add(lbl)
        End Sub

        Public Property LabelText As String
            Get
                Return lbl.Text
            End Get
            Set(ByVal value As String)
                lbl.Text = value
            End Set
        End Property

        Public Property LeftControl As Integer
            Get
                Return mLeftControl
            End Get
            Set(ByVal value As Integer)
                mLeftControl = value
                PerformLayout()
            End Set
        End Property

        Public Property LabelAlign As HorizontalAlignment
        Public Property ToolTipText As String

        Public Shadows Function Focus() As Boolean
            Return mCampo.Focus()
        End Function

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            lbl.SetBounds(0, 0, mLeftControl, Math.Min(Height, 20))
            mCampo.SetBounds(mLeftControl, 0, Math.Max(Width - mLeftControl, 1), Height)
        End Sub
    End Class

    Public Class prBaseText
        Inherits prBaseRotulo

        Public Enum UsoTabelaCaracteres
            Padrao
            Inclui
            Todos
        End Enum

        Protected WithEvents txt As TextBox

        Public Sub New()
            Me.New(New TextBox)
        End Sub

        Private Sub New(ByVal caixa As TextBox)
            MyBase.New(caixa)
            txt = caixa
        End Sub

        Public Overrides Property Text As String
            Get
                Return txt.Text
            End Get
            Set(ByVal value As String)
                txt.Text = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return txt.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                txt.ReadOnly = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return txt.TextAlign
            End Get
            Set(ByVal value As HorizontalAlignment)
                txt.TextAlign = value
            End Set
        End Property

        Public Property InsertKeyMode As InsertKeyMode
        Public Property NoBorderReadOnly As Boolean
        Public Property SelTextNoFoco As Boolean

        Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt.TextChanged
            OnTextChanged(e)
        End Sub
    End Class

End Namespace

Namespace PRInfraStr.Controls.Gerais

    Public Class prMask
        Inherits PRInfraStr.Controls.prBaseText

        Public Property Multiline As Boolean
            Get
                Return txt.Multiline
            End Get
            Set(ByVal value As Boolean)
                txt.Multiline = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return txt.MaxLength
            End Get
            Set(ByVal value As Integer)
                txt.MaxLength = If(value > 0, value, 32767)
            End Set
        End Property

        Public Property ScrollBars As ScrollBars
            Get
                Return txt.ScrollBars
            End Get
            Set(ByVal value As ScrollBars)
                txt.ScrollBars = value
            End Set
        End Property

        Public Property AcceptsReturn As Boolean
            Get
                Return txt.AcceptsReturn
            End Get
            Set(ByVal value As Boolean)
                txt.AcceptsReturn = value
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return txt.PasswordChar
            End Get
            Set(ByVal value As Char)
                txt.PasswordChar = value
            End Set
        End Property

        Public Property SomenteMaiusculas As Boolean
            Get
                Return txt.CharacterCasing = CharacterCasing.Upper
            End Get
            Set(ByVal value As Boolean)
                txt.CharacterCasing = If(value, CharacterCasing.Upper, CharacterCasing.Normal)
            End Set
        End Property

        Public Property CaracteresAceitos As String
        Public Property CaracteresNaoAceitos As String
        Public Property Mask As String
        Public Property TextMask As String
        Public Property TabelaCaracteres As UsoTabelaCaracteres
        Public Property Tipo As PRInfraStr.Controls.TipoDigitacao
    End Class

    Public Class prDataHora
        Inherits PRInfraStr.Controls.prBaseText

        Public Enum TipoEstilo
            Data
            Hora24
        End Enum

        Public Property Tipo As TipoEstilo
        Public Property DataMaxima As String
        Public Property DataMinima As String
        Public Property ExibeCalendario As Boolean
        Public Property AutoTab As Boolean
        Public Property Obrigatorio As Boolean

        ' A date field shows the day alone, whatever time the value carries.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If Tipo = TipoEstilo.Data AndAlso IsDate(value) Then value = CDate(value).ToString("dd/MM/yyyy")
                MyBase.Text = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Items are added as columns joined by ColDelim; the column ValueCol is the item's Value and
    ''' the first other column its text.
    ''' </summary>
    Public Class prCombo
        Inherits PRInfraStr.Controls.prBaseRotulo

        Private Class Item
            Public Texto As String
            Public Valor As Object
            Public Overrides Function ToString() As String
                Return Texto
            End Function
        End Class

        Private WithEvents cbo As ComboBox

        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            Me.New(New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList})
        End Sub

        Private Sub New(ByVal caixa As ComboBox)
            MyBase.New(caixa)
            cbo = caixa
            ColDelim = "|"
        End Sub

        Public Property ColDelim As String
        Public Property ValueCol As Integer

        Public Sub AddItem(ByVal sItem As String, Optional ByVal iPosicao As Integer = -1)
            Dim colunas() As String = sItem.Split(New String() {ColDelim}, StringSplitOptions.None)
            Dim oItem As New Item
            If ValueCol < colunas.Length Then oItem.Valor = colunas(ValueCol)
            oItem.Texto = colunas(If(ValueCol = 0 AndAlso colunas.Length > 1, 1, 0))
            AdicionaItem(oItem, iPosicao)
        End Sub

        ' Adds one item by its text and value; a blank item has the value Nothing.
        Friend Sub AdicionaItem(ByVal sTexto As String, ByVal oValor As Object)
            AdicionaItem(New Item With {.Texto = sTexto, .Valor = oValor}, -1)
        End Sub

        Private Sub AdicionaItem(ByVal oItem As Item, ByVal iPosicao As Integer)
            If iPosicao < 0 Then cbo.Items.Add(oItem) Else cbo.Items.Insert(iPosicao, oItem)
        End Sub

        Public Sub Clear()
            cbo.Items.Clear()
        End Sub

        Public Property Value As Object
            Get
                If cbo.SelectedItem Is Nothing Then Return Nothing
                Return CType(cbo.SelectedItem, Item).Valor
            End Get
            Set(ByVal value As Object)
                cbo.SelectedIndex = -1
                For i As Integer = 0 To cbo.Items.Count - 1
                    Dim oValor As Object = CType(cbo.Items(i), Item).Valor
                    If oValor IsNot Nothing AndAlso value IsNot Nothing AndAlso CStr(oValor) = CStr(value) Then
                        cbo.SelectedIndex = i
                        Exit For
                    End If
                Next
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return cbo.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                cbo.SelectedIndex = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(cbo.SelectedItem Is Nothing, "", cbo.SelectedItem.ToString())
            End Get
            Set(ByVal value As String)
                cbo.SelectedIndex = cbo.FindStringExact(value)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Not cbo.Enabled
            End Get
            Set(ByVal value As Boolean)
                cbo.Enabled = Not value
            End Set
        End Property

        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return cbo.DropDownStyle
            End Get
            Set(ByVal value As ComboBoxStyle)
                cbo.DropDownStyle = value
            End Set
        End Property

        Public Property AutoCompleteMode As AutoCompleteMode
        Public Property AutoCompleteSource As AutoCompleteSource
        Public Property DisplayMember As String
        Public Property ValueMember As String
        Public Property MaxLength As Integer
        Public Property NomeChaveHistorico As String
        Public Property UsarHistorico As Boolean
        Public Property SomenteMaiusculas As Boolean
        Public Property Sorted As Boolean
        Public Property Tipo As PRInfraStr.Controls.TipoDigitacao

        Private Sub cbo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbo.SelectedIndexChanged
            RaiseEvent SelectedValueChanged(Me, e)
        End Sub
    End Class

    Public Class prButton
        Inherits Button

        Public Property LockFormOnClick As Boolean
        Public Property ToolTipText As String
    End Class

    ''' <summary>
    ''' OK raises OKClick; Cancelar closes the form with Cancel; Ajuda gives the form's help notice.
    ''' ReadOnly disables OK and names Cancelar by FecharText.
    ''' </summary>
    Public Class prOkCancelarAjuda
        Inherits UserControl

        Public Enum OpcoesDeOrientacaoDosBotoes
            Padrao
            Lado_Lado
            Direita
        End Enum

        Private WithEvents btnOK As New Button With {.Text = "OK", .Name = "btnOK"}
        Private WithEvents btnCancelar As New Button With {.Text = "Cancelar", .Name = "btnCancelar"}
        Private WithEvents btnAjuda As New Button With {.Text = "Ajuda", .Name = "btnAjuda"}
        Private mReadOnly As Boolean
        Private mCancelarText As String = "Cancelar"
        Private mFecharText As String = "Fechar"

        Public Event OKClick As EventHandler

        Public Sub New()
            Dim painel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.RightToLeft, .Margin = Padding.Empty}
            For Each botao As Button In New Button() {btnAjuda, btnCancelar, btnOK}
                botao.Size = New Size(75, 23)
                botao.Margin = New Padding(3, 0, 0, 0)
                painel.Controls.Add(botao)
            Next
            Controls.Add(painel)
        End Sub

        Public Property OKText As String
            Get
                Return btnOK.Text
            End Get
            Set(ByVal value As String)
                btnOK.Text = value
            End Set
        End Property

        Public Property OKEnabled As Boolean = True

        Public Property CancelarEnabled As Boolean
            Get
                Return btnCancelar.Enabled
            End Get
            Set(ByVal value As Boolean)
                btnCancelar.Enabled = value
            End Set
        End Property

        Public Property CancelarText As String
            Get
                Return mCancelarText
            End Get
            Set(ByVal value As String)
                mCancelarText = value
                AtualizaBotoes()
            End Set
        End Property

        Public Property FecharText As String
            Get
                Return mFecharText
            End Get
            Set(ByVal value As String)
                mFecharText = value
                AtualizaBotoes()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(ByVal value As Boolean)
                mReadOnly = value
                AtualizaBotoes()
            End Set
        End Property

        Public Property BotaoImprimirVisible As Boolean
        Public Property LarguraBotoes As PRInfraStr.Util.Enumeradores.LarguraBotoes
        Public Property Orientacao As OpcoesDeOrientacaoDosBotoes
        Public Property ToolTipText As String

        Private Sub AtualizaBotoes()
            btnOK.Enabled = OKEnabled AndAlso Not mReadOnly
            btnCancelar.Text = If(mReadOnly, mFecharText, mCancelarText)
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            RaiseEvent OKClick(Me, e)
        End Sub

        Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
            FindForm().DialogResult = DialogResult.Cancel
            FindForm().Close()
        End Sub

        Private Sub btnAjuda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAjuda.Click
            PRInfraStr.Util.FunGen.TrataAjuda(FindForm().Text)
        End Sub
    End Class

End Namespace

Namespace PRInfraStr.Controls.Wizards

    Public Class PRErrorProvider
        Inherits ErrorProvider

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Property IntervaloValidacaoAutomatica As Integer
        Public Property ValidacaoAutomatica As Boolean
    End Class

End Namespace
