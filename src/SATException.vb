''' <summary>
''' Exception whose only constructor hands the given text straight to Exception's message.
''' </summary>
Public Class SATException
    Inherits Exception
    Public Sub New(ByVal msg As String)
        MyBase.New(msg)
    End Sub
End Class
