Imports libreriaIEACLA

''' <summary>
''' Checks the data access class directly, on a fresh database.
''' </summary>
Public Class LibreriaTests
    <Fact>
    Sub InsertaModificaBajoCondicionYNombraIdCama()
        probar(Sub()
                   Dim c = mdl.conexion
                   c.asignarDatos("Plantas", New campoBaseDeDatos With {.nombreCampo = "Planta", .tipoCampo = tipoCampo.Texto, .valorCampo = "Norte"},
                                  New campoBaseDeDatos With {.nombreCampo = "NoCamas", .tipoCampo = tipoCampo.Numero, .valorCampo = Val("12")})
                   c.ejecutarInsercion()
                   ' Two inserts give Plantas rows with ids 1 and 2.
                   c.ejecutarInsercion()
                   Assert.False(c.dioError)
                   c.asignarDatos("Plantas", New campoBaseDeDatos With {.nombreCampo = "Eliminado", .tipoCampo = tipoCampo.SiNo, .valorCampo = 1})
                   c.asignarCondiciones(New condicionBaseDeDatos With {.nombreCampo = "IdPlanta", .tipoCampo = tipoCampo.Numero, .valorCampo = 2})
                   ' Marks only Planta 2 as Eliminado, so one row remains: id 1, with NoCamas 12
                   ' stored as an integer, not 12.0.
                   c.ejecutarModificacion()
                   Dim dt = consultar("SELECT IdPlanta, typeof(NoCamas) AS Tipo, NoCamas FROM Plantas WHERE Eliminado = False;")
                   Assert.Equal(1, dt.Rows.Count)
                   Assert.Equal("1 integer 12", String.Join(" ", dt.Rows(0).ItemArray))

                   consultar("INSERT INTO Camas (Cama, IdPlanta) VALUES ('7', 1); INSERT INTO Pacientes (Nombre, IdCama, Eliminado) VALUES ('Ana', 1, 0);")
                   ' Pacientes.IdCama comes through a parenthesized join; the assert reads it by
                   ' its plain name, which ejecutarSELECT restores from the suffixed name SQLite
                   ' gives it.
                   dt = consultar("SELECT Pacientes.Nombre, Pacientes.IdCama, Camas.Cama FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta;")
                   Assert.Equal(1L, dt.Rows(0)("IdCama"))
               End Sub)
    End Sub

    <Fact>
    Sub UnaInstruccionErroneaMarcaDioError()
        probar(Sub()
                   ' A missing table sets dioError with a message naming the table; the next good
                   ' query clears the flag again.
                   mdl.conexion.ejecutarSELECT("SELECT Nada FROM TablaQueNoExiste;")
                   Assert.True(mdl.conexion.dioError)
                   Assert.Contains("TablaQueNoExiste", mdl.conexion.descripcionError)
                   ' Usuarios exists because the script builds it with the fresh database.
                   consultar("SELECT * FROM Usuarios;")
                   Assert.False(mdl.conexion.dioError)
               End Sub)
    End Sub
End Class
