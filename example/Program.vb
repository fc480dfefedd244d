''' <summary>
''' Throws and catches each exception type once and prints what it exposes: the code and message of
''' PrevendaException, the message of SATException, and the property name and msg of
''' propertiesExcption. EcfException, ImpressaoException and DeliveryException are built without
''' arguments, thrown from one array and caught as plain Exception, so only their type names print.
''' </summary>
Module Program
    Sub Main()
        Try
            Throw New PrevendaException(PrevendaException.erros.estoque_indisponivel)
        Catch ex As PrevendaException
            Console.WriteLine($"PrevendaException: {ex.erro} - {ex.Message}")
        End Try
        Try
            Throw New SATException("SAT sem resposta")
        Catch ex As SATException
            Console.WriteLine($"SATException: {ex.Message}")
        End Try
        Try
            Throw New propertiesExcption("preco", "valor negativo")
        Catch ex As propertiesExcption
            Console.WriteLine($"propertiesExcption: {ex.nome_propriedade} - {ex.msg}")
        End Try
        For Each falha As Exception In {New EcfException(), New ImpressaoException(), New DeliveryException()}
            Try
                Throw falha
            Catch ex As Exception
                Console.WriteLine(ex.GetType().Name)
            End Try
        Next
    End Sub
End Module
