''' <summary>
''' Records a property name and a text in its own read-only properties; the text is kept apart from
''' the base Exception's Message, so callers read it through msg.
''' </summary>
Public Class propertiesExcption
    Inherits Exception

    Private _nome_propriedade As String
    ReadOnly Property nome_propriedade() As String
        Get
            Return _nome_propriedade
        End Get
    End Property

    Private _msg As String
    ReadOnly Property msg() As String
        Get
            Return _msg
        End Get
    End Property

    Public Sub New(Nome_propriedade As String, msg As String)
        Me._nome_propriedade = Nome_propriedade
        Me._msg = msg
    End Sub
End Class
