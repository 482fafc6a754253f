' Adds a filming URL field to the base equipment form and keeps it in sync with the equipment SOAP
' service on the "provas" endpoint. MontaTela loads the stored record in every mode except Inclui,
' and Valida requires the URL. Inclui and Altera copy the URL and the equipment fields into
' mEquiptoED and send it through cadastra. The shared mEquiptoED field decides whether Altera
' updates the loaded record or falls back to Inclui.
Imports PRInfraStr

Public Class FrmEquiptoPPE : Inherits PRInfraStr.Util.Forms.SCA.FrmEquipto

    ''' <summary>
    ''' Holds the service record loaded by MontaTela or built by Inclui. It stays Nothing when no
    ''' record was found.
    ''' </summary>
    Private mEquiptoED As ALTAFEN.EquipamentoSoapWs.equipamentoED

    Public Sub New(ByVal tipoTela As PRInfraStr.Util.Forms.SCA.FrmEquipto.TipoTela, ByVal nroIntEquipto As Integer)
        MyBase.New(tipoTela, nroIntEquipto)

        ' This call is required by the designer.
        InitializeComponent()

        Try
            ' Runs after InitializeComponent so that txtURL exists before it is filled or locked.
            Call MontaTela()
        Catch ex As System.Exception
            ' Keeps the message and attaches the original exception as the inner exception.
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Sub

    Protected Overrides Sub MontaTela()
        Try
            MyBase.MontaTela()

            ' In Inclui mode nothing is loaded, and mEquiptoED stays Nothing until Inclui runs.
            If moTipoTela = TipoTela.Inclui Then
            Else
                ' Only Consulta locks the URL; every other non-insert mode leaves it editable.
                If moTipoTela = TipoTela.Consulta Then
                    txtURL.ReadOnly = True
                Else
                    txtURL.ReadOnly = False
                End If

                Dim oEquipamentoRN As ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient
                oEquipamentoRN = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient), "provas")

                mEquiptoED = New ALTAFEN.EquipamentoSoapWs.equipamentoED()
                mEquiptoED.nroIntEquipto = moEquip.nroIntEquip
                mEquiptoED.nroIntEquiptoSpecified = True
                ' The result replaces the request object, so a Nothing reply leaves mEquiptoED
                ' empty and makes Altera route to Inclui.
                mEquiptoED = oEquipamentoRN.consulta(mEquiptoED)

                If Not mEquiptoED Is Nothing Then

                    txtURL.Text = mEquiptoED.urlFilmagem

                End If

            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub


    Protected Overloads Overrides Function Valida() As Boolean
        Try

            'Valida a URL 
            If String.IsNullOrEmpty(txtURL.Text) Then
                PRInfraStr.Util.FunGen.Aviso("URL de Filmagem deve ser informada.", txtURL)
                ' Switches to the PPE tab first so that the focused field is visible.
                tabControlEquipto.SelectedTab = tabPPE
                txtURL.Focus()
                Return False
            End If


            Return True
        Catch ex As System.Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Protected Overrides Function Inclui() As Boolean
        Dim oEquipamentoRN As ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient

        Try
            oEquipamentoRN = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient), "provas")

            mEquiptoED = New ALTAFEN.EquipamentoSoapWs.equipamentoED()

            mEquiptoED.nroIntEquipto = moEquip.nroIntEquip
            mEquiptoED.nroIntEquiptoSpecified = True
            mEquiptoED.urlFilmagem = txtURL.Text
            ' Needs mEquiptoED to be assigned first, because it writes straight into it.
            Call populaPrvEquiptoEd()
            oEquipamentoRN.cadastra(mEquiptoED)
            Return True

        Catch ex As System.Exception
            ' On failure the screen switches to Altera mode with mEquiptoED already built, so a later
            ' Altera call resends that same record through cadastra.
            moTipoTela = TipoTela.Altera
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Copies the equipment fields from moEquip. The Specified flag is set so the service receives
    ''' tipoEquip.
    ''' </summary>
    Private Sub populaPrvEquiptoEd()
        mEquiptoED.cfc = moEquip.cliente
        mEquiptoED.descricao = moEquip.descricao
        mEquiptoED.imei = moEquip.imei
        mEquiptoED.modelo = moEquip.modelo
        mEquiptoED.tipoEquip = moEquip.tipoEquip
        mEquiptoED.tipoEquipSpecified = True
    End Sub
    Protected Overrides Function Altera() As Boolean
        Dim oEquipamentoRN As ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient

        Try

            ' With no loaded record, an update becomes a fresh insert.
            If mEquiptoED Is Nothing Then
                Return Me.Inclui()
            Else
                oEquipamentoRN = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient), "provas")

                mEquiptoED.urlFilmagem = txtURL.Text
                Call populaPrvEquiptoEd()

                ' Resends the loaded record, so fields returned by consulta and not overwritten
                ' here are kept.
                oEquipamentoRN.cadastra(mEquiptoED)
                Return True

            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Function

End Class
