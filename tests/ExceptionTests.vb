''' <summary>
''' Checks with xUnit that each exception type carries the data it was built with. The theory runs
''' PrevendaException twice: once with estoque_indisponivel, expecting "Estoque indisponivel.", and
''' once with the integer 1 converted to the enum, expecting "sem descrição". In both runs erro must
''' keep the code passed in. SATException's text must appear in both Message and ToString,
''' propertiesExcption must hand back both constructor arguments, and the last three types are only
''' thrown and caught by type.
''' </summary>
Public Class ExceptionTests
    <Theory>
    <InlineData(PrevendaException.erros.estoque_indisponivel, "Estoque indisponivel.")>
    <InlineData(1, "sem descrição")>
    Public Sub PrevendaExceptionGivesTheTextOfItsCode(code As PrevendaException.erros, text As String)
        Dim ex = Assert.Throws(Of PrevendaException)(Sub() Throw New PrevendaException(code))
        Assert.Equal(code, ex.erro)
        Assert.Equal(text, ex.Message)
    End Sub

    <Fact>
    Public Sub SATExceptionShowsItsMessage()
        Dim ex = Assert.Throws(Of SATException)(Sub() Throw New SATException("SAT sem resposta"))
        Assert.Equal("SAT sem resposta", ex.Message)
        Assert.Contains("SAT sem resposta", ex.ToString())
    End Sub

    <Fact>
    Public Sub PropertiesExcptionNamesThePropertyAndMessage()
        Dim ex = Assert.Throws(Of propertiesExcption)(Sub() Throw New propertiesExcption("preco", "valor negativo"))
        Assert.Equal("preco", ex.nome_propriedade)
        Assert.Equal("valor negativo", ex.msg)
    End Sub

    <Fact>
    Public Sub TypeAloneNamesTheFailure()
        Assert.Throws(Of EcfException)(Sub() Throw New EcfException())
        Assert.Throws(Of ImpressaoException)(Sub() Throw New ImpressaoException())
        Assert.Throws(Of DeliveryException)(Sub() Throw New DeliveryException())
    End Sub
End Class
