' Dialog for creating or editing an administrative process record. CarregarForm fills the combos
' and, in edit mode, the fields and the credenciado list, then shows the form and waits. The list
' grows through the search dialog and shrinks through deletion, and the protocol type combo
' switches the mask of the protocol number box. On OK, ValidaCampos turns the fields into a
' record, or returns Nothing after a warning, and the web service client inserts or updates it.
' The saved record goes into moProcAdmED and mbOK, which CarregarForm reads after the form closes
' to update its ByRef argument and result.
Imports PRCAFLIB.CafProcessoAdministrativoWS
Imports PRCAFLIB.FiscalizacaoWS

Public Class frmProcessoAdmNovo

#Region "Declarations"

    ''' <summary>
    ''' Becomes True only after the service call succeeds. CarregarForm returns it and uses it to
    ''' decide whether to pass back the saved record.
    ''' </summary>
    Private mbOK As Boolean = False
    ''' <summary>
    ''' In edit mode this holds the record loaded by CarregarForm, which ValidaCampos copies as its
    ''' base. After a save it holds the record returned by the service.
    ''' </summary>
    Private moProcAdmED As processoAdministrativoED
    ''' <summary>
    ''' Mode passed to CarregarForm. "A" fills the form for editing, and "I" makes ValidaCampos
    ''' start from an empty record and the OK button call inclui. Any value other than "I" saves
    ''' through alteraProcessoAdministrativo.
    ''' </summary>
    Private msFuncao As String

#End Region

#Region "Methods"

    ''' <summary>
    ''' The caller passes a record, which is used only when sFuncao is "A", and the mode. Returns
    ''' True when a save succeeded, and then oProcAdmED is replaced by the record the service
    ''' returned; on cancel it is left untouched. Any error is rethrown with the same message and
    ''' the original as the inner exception.
    ''' </summary>
    Public Function CarregarForm(ByRef oProcAdmED As processoAdministrativoED, ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao

            'MONTA O COMBO DE CORREGEDOR
            PRCAFLIB.CCafGen.PopularComboCorregedor(Me.cboCorregedor)

            'MONTA O COMBO DE TIPO DE PROTOCOLO
            goTrataBD.MontaComboDominio(Me.cboTipoProtocolo, "TIPO_PROTOCOLO", False, True)

            'EDITAR PROCESSO ADMINISTRATIVO
            If sFuncao = "A" Then

                With oProcAdmED

                    ' The code shows as year, slash and a six-digit sequence, so seq 42 becomes
                    ' "000042". ValidaCampos splits this text back on the slash.
                    Me.prCodProcesso.Text = .anoNroProcManual & "/" & .seqCodProcManual.ToString("000000")
                    Me.txtNroPortaria.Text = .nroPortaria
                    Me.txtAnoPortaria.Text = .anoPortaria
                    Me.prDataAbertura.Text = .dthAbertura.ToString("dd/MM/yyyy")

                    ' Zero stands for no protocol, so the combo and number stay blank. If setting
                    ' Value raises Changed, that handler clears and re-masks the number box, which
                    ' is why the number is written only after the type.
                    If .codGddTipoProtocolo > 0 Then
                        Me.cboTipoProtocolo.Value = .codGddTipoProtocolo
                    End If

                    If .nroProtocolo > 0 Then
                        Me.txtNroProtocolo.Text = .nroProtocolo
                    End If

                    'CARREGA LISTA DE CREDENCIADOS
                    For Each oCrCafED As credenciadoCafED In .credenciadoCafLista

                        ' An entry is either a company, shown as code and short name, or a
                        ' professional, shown by name; an entry with neither is skipped. The text
                        ' goes into row ContaItens and the object into ContaItens - 1, which
                        ' relies on the first assignment having added that row.
                        If Not oCrCafED.credenciadoGidED Is Nothing Then

                            Me.prLista.Item("Credenciado", Me.prLista.ContaItens) = oCrCafED.credenciadoGidED.k200CodCliente & " - " & oCrCafED.credenciadoGidED.k200NomeAbrev
                            Me.prLista.ItemED(Me.prLista.ContaItens - 1) = oCrCafED.credenciadoGidED

                        ElseIf Not oCrCafED.credenciadoProfissionalED Is Nothing Then

                            Me.prLista.Item("Credenciado", Me.prLista.ContaItens) = oCrCafED.credenciadoProfissionalED.k205Nome
                            Me.prLista.ItemED(Me.prLista.ContaItens - 1) = oCrCafED.credenciadoProfissionalED

                        End If
                    Next

                    ' Any exception from the selection, not only a missing item, sends control to
                    ' the fallback. When nroIntServidor is zero, nothing is selected.
                    Try
                        'CASO CORREGEDOR EXISTA COMO CREDENCIADO
                        If .nroIntServidor > 0 Then
                            Me.cboCorregedor.Value = .nroIntServidor
                        End If

                    Catch ex As Exception
                        'SE O CORREGEDOR NÃO EXISTIR MAIS COMO CREDENCIADO, ADICIONAR COMO ITEM LIVRE
                        Me.cboCorregedor.AddItem(.servidorED, -1)
                        Me.cboCorregedor.Value = .nroIntServidor
                    End Try

                End With

                Me.Text = "Editar Processo Administrativo"
                ' Kept so ValidaCampos can copy it and carry over fields the form does not edit.
                moProcAdmED = oProcAdmED

            End If

            'MONTA O FORM
            goGeral.ShowForm(Me, True)

            ' The form has been shown and closed by this point. mbOK is True only when
            ' prOK_OKClick saved successfully.
            If mbOK Then
                oProcAdmED = moProcAdmED
            End If

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Novo is always available. Detalhes and Excluir need a selected row, with -1 meaning none.
    ''' </summary>
    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            Me.prLista.ItemMenu("btnNovo").Enabled = True
            Me.prLista.ItemMenu("btnDetalhes").Enabled = (Me.prLista.LinhaSelecionada > -1)
            Me.prLista.ItemMenu("btnExcluir").Enabled = (Me.prLista.LinhaSelecionada > -1)

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)

        End Try

    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick

        Try
            Select Case texto
                Case "btnNovo"

                    Dim oPesquisaCredenciado As PRCAFLIB.frmPesquisaCredenciado = New PRCAFLIB.frmPesquisaCredenciado

                    ' Returns Nothing when the search ends without a choice, and then nothing is
                    ' added. There is no check for a credenciado already in the list, so the same
                    ' one can be added twice.
                    Dim oFiscalizacaoED As fiscalizacaoED = _
                        oPesquisaCredenciado.CarregaForm(PRCAFLIB.frmPesquisaCredenciado.enTipoPesquisaProfissional.TODOS)

                    If Not oFiscalizacaoED Is Nothing Then
                        If Not oFiscalizacaoED.credenciadoED Is Nothing Then
                            'Pessoa Jurídica
                            Me.prLista.Item("Credenciado", Me.prLista.ContaItens) = oFiscalizacaoED.credenciadoED.k200CodCliente & " - " & oFiscalizacaoED.credenciadoED.k200NomeAbrev
                            ' Items added here are FiscalizacaoWS types, while loaded ones come
                            ' from the process record. The list can therefore mix both, and
                            ' ValidaCampos maps each kind.
                            Me.prLista.ItemED(Me.prLista.ContaItens - 1) = oFiscalizacaoED.credenciadoED

                        ElseIf Not oFiscalizacaoED.credenciadoProfissionalED Is Nothing Then
                            'Pessoa Física
                            Me.prLista.Item("Credenciado", Me.prLista.ContaItens) = oFiscalizacaoED.credenciadoProfissionalED.k205Nome
                            Me.prLista.ItemED(Me.prLista.ContaItens - 1) = oFiscalizacaoED.credenciadoProfissionalED

                        End If
                    End If


                Case "btnDetalhes"
                    ' Details are shown only for exactly one selected row, and that row must carry
                    ' an object.
                    If Me.prLista.LinhasSelecionadas.Count <> 1 Then
                        goGeral.FunGen.Aviso("Selecione apenas um credenciado.", Nothing)

                    ElseIf Me.prLista.ItemEDSelecionado Is Nothing Then
                        goGeral.FunGen.Aviso("Selecione um credenciado", Nothing)

                    Else
                        Dim oFormDetalhesCr As New frmDetalhesCredenciado(Me.prLista.ItemEDSelecionado)
                        goGeral.ShowForm(oFormDetalhesCr, True)
                    End If


                Case "btnExcluir"

                    ' Needs at least one selected row. The confirmation box that follows defaults
                    ' to No.
                    If prLista.LinhasSelecionadas.Count < 1 Then
                        goGeral.FunGen.Aviso("Selecione um credenciado.", Nothing)

                    ElseIf MsgBox("Deseja excluir os credenciados selecionados da lista?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

                        ' The loop count is fixed before the first removal, and each pass removes
                        ' the first selected row, relying on a removed row leaving the selection.
                        ' With three rows selected, three passes each take whatever row is first
                        ' at that moment.
                        For i As Integer = 0 To prLista.LinhasSelecionadas.Count - 1
                            prLista.RemoveRegistro(prLista.LinhasSelecionadas()(0).Index)
                        Next

                    End If


            End Select

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick

        Try
            ' Nothing means validation stopped on a field and already warned, so the form stays
            ' open for correction.
            Dim oProcAdmED As processoAdministrativoED = ValidaCampos()

            If Not oProcAdmED Is Nothing Then

                Dim oClient As CafProcessoAdministrativoRNImplClient = New CafProcessoAdministrativoRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafProcessoAdministrativo"))
                ' Session data is set on the client before either service call.
                PRCAFLIB.CCafGen.gSubSetaDadosSessao(oClient)

                If msFuncao = "I" Then

                    ' The record returned by the service replaces moProcAdmED. That is what
                    ' CarregarForm hands back, not the record built by ValidaCampos.
                    moProcAdmED = oClient.inclui(oProcAdmED)
                    goGeral.FunGen.Aviso("Processo Administrativo incluído com sucesso!", Nothing)

                Else

                    moProcAdmED = oClient.alteraProcessoAdministrativo(oProcAdmED)
                    goGeral.FunGen.Aviso("Processo Administrativo alterado com sucesso!", Nothing)

                End If
                oClient.Close()

                ' mbOK is set before Close so CarregarForm sees the success once the form is gone.
                ' If a call throws, TrataErro handles it, mbOK stays False and the form stays
                ' open.
                mbOK = True
                Me.Close()

            End If

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the record to save from the fields in a fixed order: process code, opening date,
    ''' portaria number and year, credenciados, protocol, corregedor. It returns Nothing at the
    ''' first failure after a warning. Each value is set together with its Specified flag, which the
    ''' XML proxy uses to decide whether a value-type field is sent. Non-numeric text in the numeric
    ''' boxes makes CInt or CLng throw, and the exception is rethrown to the caller.
    ''' </summary>
    Private Function ValidaCampos() As processoAdministrativoED

        Dim oProcAdmED As processoAdministrativoED, _
            anoProc As Integer, _
            seqProc As Integer

        Try
            If msFuncao = "I" Then
                oProcAdmED = New processoAdministrativoED
            Else
                ' In edit mode a copy of the loaded record is used, so any field not assigned below
                ' keeps the value it already had, and the caller's record changes only on a save.
                Dim oCopia As New Xml.Serialization.XmlSerializer(GetType(processoAdministrativoED))
                Dim oXml As New IO.StringWriter
                oCopia.Serialize(oXml, moProcAdmED)
                oProcAdmED = DirectCast(oCopia.Deserialize(New IO.StringReader(oXml.ToString)), processoAdministrativoED)
            End If

            'COD PROCESSO
            If Not Me.prCodProcesso.Text.Equals("") Then
                ' TextMask is split on the slash and must give exactly two whole numbers. For
                ' "20/000123" both parts parse, but the year part has two characters, so the user
                ' is warned. The length is checked on the trimmed text, not on the value.
                Dim listaPro() As String = Me.prCodProcesso.TextMask.Split("/"c)

                If listaPro.Length = 2 Then

                    If Integer.TryParse(listaPro(0), anoProc) And _
                        Integer.TryParse(listaPro(1), seqProc) Then

                        If listaPro(0).Trim.Length < 4 Then
                            goGeral.FunGen.Aviso("O ano do campo Cód. Processo deve possuir 4 dígitos.", Nothing)
                            Return Nothing
                        Else
                            oProcAdmED.anoNroProcManual = anoProc
                            oProcAdmED.anoNroProcManualSpecified = True
                            oProcAdmED.seqCodProcManual = seqProc
                            oProcAdmED.seqCodProcManualSpecified = True
                        End If

                    Else
                        goGeral.FunGen.Aviso("O campo Cód. Processo deve ser válido.", Nothing)
                        Return Nothing
                    End If

                Else
                    goGeral.FunGen.Aviso("O campo Cód. Processo deve ser válido.", Nothing)
                    Return Nothing
                End If

            Else
                goGeral.FunGen.Aviso("O campo Cód. Processo deve ser informado.", Nothing)
                Return Nothing
            End If


            'DATA ABERTURA
            If PRCAFLIB.CCafGen.ValidaDataAteHoje(Me.prDataAbertura) Then
                ' When ValidaDataAteHoje fails, this method returns Nothing without a warning of
                ' its own. CDate parses the text with the current culture.
                oProcAdmED.dthAbertura = CDate(Me.prDataAbertura.TextMask)
                oProcAdmED.dthAberturaSpecified = True
            Else
                Return Nothing
            End If

            'NUMERO DA PORTARIA
            If Me.txtNroPortaria.Text.Trim = "" Then
                ' The field name in the message is the label text up to its first colon.
                goGeral.FunGen.Aviso("O campo " & Me.txtNroPortaria.LabelText.Split(":"c)(0) & " deve ser informado.", Nothing)
                Return Nothing
            Else
                oProcAdmED.nroPortaria = CInt(Me.txtNroPortaria.Text.Trim)
                oProcAdmED.nroPortariaSpecified = True
            End If

            'NUMERO DO ANO DA PORTARIA
            If Me.txtAnoPortaria.Text.Trim = "" Then
                goGeral.FunGen.Aviso("O campo " & Me.txtAnoPortaria.LabelText.Split(":"c)(0) & " deve ser informado.", Nothing)
                Return Nothing
            Else
                oProcAdmED.anoPortaria = CInt(Me.txtAnoPortaria.Text.Trim)
                oProcAdmED.anoPortariaSpecified = True
            End If

            ' CREDENCIADOS
            If Me.prLista.ContaItens = 0 Then
                goGeral.FunGen.Aviso("O campo Credenciados deve ser informado.", Nothing)
                Return Nothing
            End If

            ' The list is rebuilt from every row on each save, so removed rows are dropped and the
            ' edited record's old list is replaced.
            Dim lstCredenciados As List(Of PRCAFLIB.CafProcessoAdministrativoWS.credenciadoCafED) = _
                New List(Of PRCAFLIB.CafProcessoAdministrativoWS.credenciadoCafED)

            Dim oCrCafWS As PRCAFLIB.CafProcessoAdministrativoWS.credenciadoCafED

            ' Companies are sent by client code and type, and professionals by document, issuing
            ' state and type. Both the search result types and the loaded record types are
            ' handled, and an object of any other type still adds an empty entry.
            For Each oCrObj As Object In Me.prLista.ItemED
                oCrCafWS = New PRCAFLIB.CafProcessoAdministrativoWS.credenciadoCafED

                'CREDENCIADOS
                If TypeOf oCrObj Is PRCAFLIB.FiscalizacaoWS.credenciadoED Then

                    oCrCafWS.codClienteKgid200 = DirectCast(oCrObj, PRCAFLIB.FiscalizacaoWS.credenciadoED).k200CodCliente
                    oCrCafWS.tpCredenKgid213 = DirectCast(oCrObj, PRCAFLIB.FiscalizacaoWS.credenciadoED).k200TpCreden
                    oCrCafWS.tpCredenKgid213Specified = True

                ElseIf TypeOf oCrObj Is PRCAFLIB.FiscalizacaoWS.credenciadoProfissionalED Then

                    oCrCafWS.docIdentKgid205 = DirectCast(oCrObj, PRCAFLIB.FiscalizacaoWS.credenciadoProfissionalED).k205DocIdent
                    oCrCafWS.ufDocIdentKgid205 = DirectCast(oCrObj, PRCAFLIB.FiscalizacaoWS.credenciadoProfissionalED).k205UfDocIdent
                    oCrCafWS.tpProfisKgid206 = DirectCast(oCrObj, PRCAFLIB.FiscalizacaoWS.credenciadoProfissionalED).tpCreden
                    oCrCafWS.tpProfisKgid206Specified = True

                ElseIf TypeOf oCrObj Is PRCAFLIB.CafProcessoAdministrativoWS.credenciadoED Then

                    oCrCafWS.codClienteKgid200 = DirectCast(oCrObj, PRCAFLIB.CafProcessoAdministrativoWS.credenciadoED).k200CodCliente
                    oCrCafWS.tpCredenKgid213 = DirectCast(oCrObj, PRCAFLIB.CafProcessoAdministrativoWS.credenciadoED).k200TpCreden
                    oCrCafWS.tpCredenKgid213Specified = True

                ElseIf TypeOf oCrObj Is PRCAFLIB.CafProcessoAdministrativoWS.credenciadoProfissionalED Then

                    oCrCafWS.docIdentKgid205 = DirectCast(oCrObj, PRCAFLIB.CafProcessoAdministrativoWS.credenciadoProfissionalED).k205DocIdent
                    oCrCafWS.ufDocIdentKgid205 = DirectCast(oCrObj, PRCAFLIB.CafProcessoAdministrativoWS.credenciadoProfissionalED).k205UfDocIdent
                    oCrCafWS.tpProfisKgid206 = DirectCast(oCrObj, PRCAFLIB.CafProcessoAdministrativoWS.credenciadoProfissionalED).tpCreden
                    oCrCafWS.tpProfisKgid206Specified = True

                End If

                lstCredenciados.Add(oCrCafWS)
            Next
            oProcAdmED.credenciadoCafLista = lstCredenciados.ToArray


            'TIPO PROTOCOLO
            If Me.cboTipoProtocolo.ListIndex > 0 Then

                ' Index 0 counts as no type chosen. Once a type is chosen, the number is required.
                If Me.txtNroProtocolo.Text.Trim = "" Then
                    goGeral.FunGen.Aviso("Campo Nº Protocolo é obrigatório quando Tipo Protocolo for informado.", Me.txtNroProtocolo)
                    Return Nothing
                End If

                oProcAdmED.codGddTipoProtocolo = CShort(Me.cboTipoProtocolo.Value)
                oProcAdmED.codGddTipoProtocoloSpecified = True

                oProcAdmED.nroProtocolo = CLng(Me.txtNroProtocolo.Text)
                oProcAdmED.nroProtocoloSpecified = True

            Else
                ' No type: an edited record drops the protocol it had.
                oProcAdmED.codGddTipoProtocolo = 0
                ' Clearing both flags keeps the protocol fields out of the request.
                oProcAdmED.codGddTipoProtocoloSpecified = False
                oProcAdmED.nroProtocolo = 0
                oProcAdmED.nroProtocoloSpecified = False
            End If

            'CORREGEDOR
            If Not Me.cboCorregedor.Value Is Nothing Then
                ' With no selection the field is left as it was: unset on a new record, or the
                ' previous value on an edited one.
                oProcAdmED.nroIntServidor = CInt(Me.cboCorregedor.Value)
                oProcAdmED.nroIntServidorSpecified = True
            End If


            Return oProcAdmED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Types 1 and 2 unlock the number box, each with its own mask. MaxLenght matches the masked
    ''' length: 17 characters for "000000-00.00/00-0" and 11 for "000000/0000". Any other value
    ''' clears and locks the box, and each change empties it, even for the same type.
    ''' </summary>
    Private Sub cboTipoProtocolo_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoProtocolo.Changed

        Try
            ' Val turns the combo value into a number, so a value that does not parse gives 0 and
            ' falls to Case Else.
            Select Case Val(Me.cboTipoProtocolo.Value)
                Case 1 'PROTOCOLO

                    Me.txtNroProtocolo.ReadOnly = False
                    Me.txtNroProtocolo.Text = ""
                    Me.txtNroProtocolo.ComMascara = True
                    Me.txtNroProtocolo.Mask = "000000\-00\.00\/00\-0"
                    Me.txtNroProtocolo.MaxLenght = 17

                Case 2 'NOTA TÉCNICA
                    Me.txtNroProtocolo.ReadOnly = False
                    Me.txtNroProtocolo.Text = ""
                    Me.txtNroProtocolo.ComMascara = True
                    Me.txtNroProtocolo.Mask = "000000\/0000"
                    Me.txtNroProtocolo.MaxLenght = 11

                Case Else
                    Me.txtNroProtocolo.ComMascara = False
                    Me.txtNroProtocolo.Mask = ""
                    Me.txtNroProtocolo.MaxLenght = 0
                    Me.txtNroProtocolo.Text = ""
                    Me.txtNroProtocolo.ReadOnly = True
            End Select

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

End Class
