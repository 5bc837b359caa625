' Holds the module-wide Geral instance and the helpers built on it: permission and login checks
' that forward to goGeral, conversions of time strings and YYYYMMDD numbers, and loading cancel
' reasons into a combo. goGeral is assigned by Geral's constructor, so PossuiPerm, Logado and
' goTrataBD work only after a Geral exists.
Imports TELNONIX.CafMotivoCancProcAdmWS
Imports PRCAFLIB


Module Modulo

    ''' <summary>
    ''' Stays Nothing until Geral.New assigns it, so every helper that uses it throws a
    ''' NullReferenceException before then.
    ''' </summary>
    Private moGeral As PRD1LibNET.CGeralPRA

    Public Property goGeral() As PRD1LibNET.CGeralPRA
        Get
            Return moGeral
        End Get
        Set(ByVal value As PRD1LibNET.CGeralPRA)
            moGeral = value
        End Set
    End Property

    Public ReadOnly Property goTrataBD() As PRD1LibC.GDDtrataBD
        Get
            Return goGeral.TrataBD
        End Get
    End Property

    Public Function PossuiPerm(ByVal sWindow As String, _
        ByVal sTransacao As String, _
        ByVal sFuncao As String) As Boolean
        ' The fourth argument is always Nothing here.
        Return moGeral.PossuiPerm(sWindow, sTransacao, sFuncao, Nothing)
    End Function

    Public Function Logado() As Boolean
        Return moGeral.Logado()
    End Function

    Public Function ForHora(ByVal sHora As String, _
        Optional ByVal NoSeconds As Boolean = False) As String

        Dim hhmm As String

        Try
            ' Colons are removed and Val parses the remaining digits, so "9:05" becomes 905, and
            ' an empty string becomes 0, giving "00:00".
            sHora = Replace(sHora, ":", "")

            If NoSeconds = True Then
                ' The number is zero-padded to the width, for example 905 becomes "0905" and then
                ' "09:05". A longer input such as "123456" keeps only its first four digits,
                ' giving "12:34".
                sHora = Format(Val(sHora), "0000")
                hhmm = sHora.Substring(0, 2) + ":" + sHora.Substring(2, 2)
            Else
                ' For example "9:05:07" becomes 90507, then "090507", then "09:05:07".
                sHora = Format(Val(sHora), "000000")
                hhmm = sHora.Substring(0, 2) + ":" + sHora.Substring(2, 2) + ":" + sHora.Substring(4, 2)
            End If

            Return hhmm

        Catch ex As Exception

            Throw New Exception("Ocorreu um erro na formatação da hora.", ex)

        End Try

    End Function

    Public Function FormataDataYYYYMMDD(ByVal data As Long) As Date

        Try
            ' When data is 0 the block is skipped and the function returns a Date's default value.
            If Not data.Equals(0) Then
                data = Format(Val(data), "00000000")
                ' Digits are taken by position: the first four give the year, the next two the
                ' month and the last two the day. Fewer than eight digits make Substring throw.
                Dim dt As Date = New Date(data.ToString.Substring(0, 4), CInt(data.ToString.Substring(4, 2)), CInt(data.ToString.Substring(6, 2)))
                Return FormatDateTime(dt, DateFormat.ShortDate)
            End If
        Catch ex As Exception
            ' An out-of-range month or day, or too few digits, ends up here and yields the Date
            ' default rather than an error.
            Return Nothing
        End Try

    End Function

    Public Sub MontarComboMotivoCancelamentoProcessoAdm(ByVal oCombo As PRD1LibNET.prCombo, ByVal b1aLinhaEmBranco As Boolean)

        Dim oMotCancProcAdmWS As CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImplClient
        Dim oPropriedades As CafMotivoCancProcAdmWS.propriedadesLista
        Dim oMotCancProcAdm As CafMotivoCancProcAdmWS.motivoCancProcAdmED
        Dim aMotCancProcAdm As CafMotivoCancProcAdmWS.motivoCancProcAdmED()
        Dim lMotCancProcAdm As List(Of CafMotivoCancProcAdmWS.motivoCancProcAdmED)
        Try

            ' The combo is cleared first, so it stays empty if the call fails or returns no rows.
            oCombo.Clear()

            oMotCancProcAdmWS = New CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImplClient(PRCAFLIB.CCafGen.GetBind(), _
             PRCAFLIB.CCafGen.GetEndpointAddress("CafMotivoCancProcAdm"))

            PRCAFLIB.CCafGen.gSubSetaDadosSessao(oMotCancProcAdmWS)

            oPropriedades = New CafMotivoCancProcAdmWS.propriedadesLista()
            ' One sort key asks the service for ascending order by descricao.
            oPropriedades.ordenacao = New CafMotivoCancProcAdmWS.ordem(0) {}
            oPropriedades.ordenacao(0) = New CafMotivoCancProcAdmWS.ordem()
            oPropriedades.ordenacao(0).propriedade = "descricao"
            oPropriedades.ordenacao(0).crescente = True

            ' The ED is sent empty, so no filter values are set.
            oMotCancProcAdm = New CafMotivoCancProcAdmWS.motivoCancProcAdmED()

            aMotCancProcAdm = oMotCancProcAdmWS.lista(oMotCancProcAdm, oPropriedades)
            oMotCancProcAdmWS.Close()
            ' A Nothing or empty result leaves the combo empty, with DisplayMember and ValueMember
            ' untouched.
            If Not aMotCancProcAdm Is Nothing Then
                If aMotCancProcAdm.Length > 0 Then
                    lMotCancProcAdm = New List(Of CafMotivoCancProcAdmWS.motivoCancProcAdmED)
                    lMotCancProcAdm.AddRange(aMotCancProcAdm)

                    If b1aLinhaEmBranco = True Then
                        ' The blank entry is a new, empty ED placed at index 0, ahead of the
                        ' sorted reasons.
                        lMotCancProcAdm.Insert(0, New CafMotivoCancProcAdmWS.motivoCancProcAdmED)
                    End If

                    oCombo.AddItem(lMotCancProcAdm.ToArray)
                    ' Both strings must match property names of motivoCancProcAdmED, or the combo
                    ' cannot show or read the values.
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntMotCancProcAdm"
                End If
            End If

        Catch ex As Exception
            ' The exception is rewrapped with the same message, and the original is kept as
            ' InnerException.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Module
