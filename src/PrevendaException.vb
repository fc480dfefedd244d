''' <summary>
''' Holds an erros code fixed at construction, and its Message maps estoque_indisponivel to a text
''' and any other value to a fallback; because Message shadows rather than overrides, a caller
''' holding an Exception reference gets the base message instead.
''' </summary>
Public Class PrevendaException
	Inherits Exception

	Private _erro As erros
	ReadOnly Property erro() As erros
		Get
			Return _erro
		End Get
	End Property

	Public Enum erros
		estoque_indisponivel
	End Enum

	Public Sub New(e As erros)
		Me._erro = e
	End Sub


	Private _message As String
	Public Shadows ReadOnly Property Message() As String
		Get
			Select Case Me.erro
				Case erros.estoque_indisponivel
					Return "Estoque indisponivel."
				Case Else
					Return "sem descrição"
			End Select
		End Get
	End Property
End Class
