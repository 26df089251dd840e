''' <summary>
''' Controls come from the designer partial; only this part declares Public.
''' </summary>
Public Class gestDiagnosticos

End Class
