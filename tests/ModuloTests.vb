''' <summary>
''' Modulo.ForHora and Modulo.FormataDataYYYYMMDD.
''' </summary>
Public Class ModuloTests

    <Fact>
    Public Sub ForHora_FormataComESemSegundosMantendoOZeroInicial()
        ' ForHora is expected to accept text with or without colons ("090507" gives "09:05:07",
        ' keeping the leading zero); True leaves out the seconds.
        Assert.Equal("14:30:15", ForHora("14:30:15"))
        Assert.Equal("09:05:07", ForHora("090507"))
        Assert.Equal("09:05", ForHora("09:05", True))
    End Sub

    <Fact>
    Public Sub FormataDataYYYYMMDD_LeAnoMesDiaEDevolveADataPadraoParaZeroOuDataInvalida()
        ' This class does not inherit Ambiente, so it sets pt-BR on its own thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Assert.Equal(New Date(2015, 3, 10), FormataDataYYYYMMDD(20150310))
        ' Nothing for a Date is its default value; 20151310 has month 13 and is expected to give
        ' that same default.
        Assert.Equal(Nothing, FormataDataYYYYMMDD(0))
        Assert.Equal(Nothing, FormataDataYYYYMMDD(20151310))
    End Sub

End Class
