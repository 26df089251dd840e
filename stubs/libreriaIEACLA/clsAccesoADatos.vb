' Stands in for the outside data access library libreriaIEACLA: only the members that the program calls.
' The database is the SQLite file nombre.db in the program's folder, made from nombre.sql when missing.

Public Class clsAccesoADatos
    Public dioError As Boolean
    Public descripcionError As String

    Private vArchivo As String
    Private vScript As String
    Private vTabla As DataTable
    Private vNombreTabla As String
    Private vCampos() As campoBaseDeDatos = {}
    Private vCondiciones() As condicionBaseDeDatos = {}

    Public Sub New(nombre As String)
        vArchivo = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nombre & ".db")
        vScript = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nombre & ".sql")
    End Sub

    Public ReadOnly Property devolverTabla As DataTable
        Get
            Return vTabla
        End Get
    End Property

    Public Sub asignarDatos(tabla As String, ParamArray campos() As campoBaseDeDatos)
        vNombreTabla = tabla
        vCampos = campos
    End Sub

    Public Sub asignarCondiciones(ParamArray condiciones() As condicionBaseDeDatos)
        vCondiciones = condiciones
    End Sub

    Public Sub ejecutarSELECT(instruccion As String)
        vTabla = Nothing
        ejecutar(instruccion, Sub(cmd)
                                  Dim dt As New DataTable
                                  Using lector = cmd.ExecuteReader()
                                      dt.Load(lector)
                                  End Using
                                  ' SQLite names a column that both sides of a parenthesized join hold
                                  ' Name:1; the forms look it up by its plain name.
                                  For Each col As DataColumn In dt.Columns
                                      Dim vNombre As String = col.ColumnName.Split(":"c)(0)
                                      If Not dt.Columns.Contains(vNombre) Then col.ColumnName = vNombre
                                  Next
                                  vTabla = dt
                              End Sub)
    End Sub

    Public Sub ejecutarInsercion()
        Dim vNombres = String.Join(", ", vCampos.Select(Function(c) c.nombreCampo))
        Dim vValores = String.Join(", ", vCampos.Select(Function(c, i) "@d" & i))
        escribir("INSERT INTO " & vNombreTabla & " (" & vNombres & ") VALUES (" & vValores & ");")
    End Sub

    Public Sub ejecutarModificacion()
        Dim vAsignaciones = String.Join(", ", vCampos.Select(Function(c, i) c.nombreCampo & " = @d" & i))
        Dim vWhere = String.Join(" AND ", vCondiciones.Select(Function(c, i) c.nombreCampo & " = @c" & i))
        escribir("UPDATE " & vNombreTabla & " SET " & vAsignaciones & If(vWhere = "", "", " WHERE " & vWhere) & ";")
    End Sub

    Private Sub escribir(instruccion As String)
        ejecutar(instruccion, Sub(cmd)
                                  For i = 0 To vCampos.Length - 1
                                      cmd.Parameters.AddWithValue("@d" & i, valor(vCampos(i)))
                                  Next
                                  For i = 0 To vCondiciones.Length - 1
                                      cmd.Parameters.AddWithValue("@c" & i, valor(vCondiciones(i)))
                                  Next
                                  cmd.ExecuteNonQuery()
                              End Sub)
    End Sub

    ''' <summary>
    ''' Runs the statement on a connection of its own, making the database first where the file is
    ''' missing. A failure sets dioError and descripcionError and throws nothing.
    ''' </summary>
    Private Sub ejecutar(instruccion As String, accion As Action(Of SqliteCommand))
        Try
            Dim vNueva As Boolean = Not File.Exists(vArchivo)
            Using cn As New SqliteConnection("Data Source=" & vArchivo)
                cn.Open()
                If vNueva Then
                    Using cmd As New SqliteCommand(File.ReadAllText(vScript), cn)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
                Using cmd As New SqliteCommand(instruccion, cn)
                    accion(cmd)
                End Using
            End Using
            dioError = False
            descripcionError = ""
        Catch ex As Exception
            dioError = True
            descripcionError = ex.Message
        End Try
    End Sub

    Private Function valor(campo As campoBaseDeDatos) As Object
        Select Case campo.tipoCampo
            Case tipoCampo.Numero
                Dim vNumero As Double = CDbl(campo.valorCampo)
                ' Val() gives a Double: a whole number is stored as an integer, 12 and not 12.0.
                If vNumero = Math.Floor(vNumero) Then Return CLng(vNumero)
                Return vNumero
            Case tipoCampo.Fecha
                Return CDate(campo.valorCampo)
            Case tipoCampo.SiNo
                Return CBool(campo.valorCampo)
            Case Else
                Return CStr(campo.valorCampo)
        End Select
    End Function
End Class
