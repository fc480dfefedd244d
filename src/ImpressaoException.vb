''' <summary>
''' Exception type adding nothing to Exception, built only through its implicit parameterless
''' constructor.
''' </summary>
Public Class ImpressaoException
    Inherits Exception
End Class
