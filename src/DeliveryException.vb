''' <summary>
''' Exception type adding nothing to Exception, built only through its implicit parameterless
''' constructor.
''' </summary>
Public Class DeliveryException
    Inherits Exception
End Class
