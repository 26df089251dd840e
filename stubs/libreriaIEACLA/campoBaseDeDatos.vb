' Stands in for the outside data access library libreriaIEACLA: only the members that the program calls.

''' <summary>
''' How a value is written: Texto as text, Numero as a number, Fecha as a date, SiNo as a boolean.
''' </summary>
Public Enum tipoCampo
    Texto
    Numero
    Fecha
    SiNo
End Enum

''' <summary>
''' A field that ejecutarInsercion or ejecutarModificacion writes.
''' </summary>
Public Class campoBaseDeDatos
    Public nombreCampo As String
    Public tipoCampo As tipoCampo
    Public valorCampo As Object
End Class

''' <summary>
''' A field that must hold its value for ejecutarModificacion to change the row.
''' </summary>
Public Class condicionBaseDeDatos
    Inherits campoBaseDeDatos
End Class
