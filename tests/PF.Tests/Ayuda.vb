Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Timer = System.Windows.Forms.Timer

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread with a message loop, on a fresh database and with no window open.
''' </summary>
Module Ayuda
    ''' <summary>
    ''' Created on the UI thread and kept for the whole run; Invoke on it is how probar reaches that
    ''' thread.
    ''' </summary>
    Private vUI As Control
    ''' <summary>
    ''' Set by bucle once vUI has a handle, so probar never calls Invoke too early.
    ''' </summary>
    Private vListo As New ManualResetEvent(False)

    ''' <summary>
    ''' The application's default form instances, the same ones its menus open.
    ''' </summary>
    ReadOnly Property Forms As PF_.My.MyProject.MyForms
        Get
            Return PF_.My.MyProject.Forms
        End Get
    End Property

    Private Sub bucle()
        vUI = New Control()
        ' CreateControl gives it a handle, which Invoke needs.
        vUI.CreateControl()
        vListo.Set()
        ' A message loop with no main form, so it lasts until the process ends.
        Application.Run()
    End Sub

    Sub probar(accion As Action)
        ' The UI thread starts once, on the first test; test parallelization is off, so no lock is
        ' needed.
        If vUI Is Nothing Then
            Dim vHilo As New Thread(AddressOf bucle)
            ' Windows Forms needs a single-threaded apartment; a background thread does not keep
            ' the test process alive.
            vHilo.SetApartmentState(ApartmentState.STA)
            vHilo.IsBackground = True
            vHilo.Start()
            vListo.WaitOne()
        End If
        Dim vError As Exception = Nothing
        ' Invoke waits for the lambda, so the test thread resumes only after accion ends.
        vUI.Invoke(Sub()
                       Try
                           ' Forms left by an earlier test are disposed and the database file
                           ' deleted, so the next query rebuilds it from its script and a test
                           ' sees only the rows it inserts.
                           For Each f In Application.OpenForms.Cast(Of Form).ToList()
                               f.Dispose()
                           Next
                           File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dbValleDeDalranex.db"))
                           accion()
                       Catch ex As Exception
                           vError = ex
                       End Try
                   End Sub)
        ' Rethrown on the test thread with its original stack, so a failed assert inside accion
        ' fails the test.
        If vError IsNot Nothing Then ExceptionDispatchInfo.Capture(vError).Throw()
    End Sub

    ''' <summary>
    ''' Runs accion and answers Yes to every message box it shows; returns their texts.
    ''' </summary>
    Function responder(accion As Action) As List(Of String)
        Dim vTextos As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, and a modal message box keeps pumping
        ' messages, so ticks arrive while accion waits in MsgBox.
        Dim vTimer As New Timer With {.Interval = 30}
        AddHandler vTimer.Tick, Sub()
                                    ' Message boxes are found by their form type name and their
                                    ' text read from a private field by reflection; setting
                                    ' DialogResult closes the box as Yes.
                                    For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible And x.GetType().Name = "MessageBoxForm").ToList()
                                        vTextos.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                        f.DialogResult = DialogResult.Yes
                                    Next
                                End Sub
        vTimer.Start()
        Try
            accion()
        Finally
            ' Disposed even when accion throws, so later boxes are not answered.
            vTimer.Dispose()
        End Try
        Return vTextos
    End Function

    Function consultar(sql As String) As DataTable
        ' Also used with INSERT batches to seed rows; any error fails the test with the library's
        ' message.
        mdl.conexion.ejecutarSELECT(sql)
        Assert.False(mdl.conexion.dioError, mdl.conexion.descripcionError)
        Return mdl.conexion.devolverTabla
    End Function

    Function camasLibres() As String
        ' Free bed names in text order, such as 1,2.
        Return String.Join(",", consultar("SELECT Cama FROM Camas WHERE Ocupada = False ORDER BY Cama;").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Function

    Function columna(dgv As DataGridView, nombre As String) As String
        Return String.Join(",", dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(nombre).Value)))
    End Function

    Sub elegir(dgv As DataGridView, nombre As String, valor As String)
        dgv.ClearSelection()
        ' First throws when no row holds that value.
        dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells(nombre).Value) = valor).Selected = True
    End Sub

    Sub enter(dgv As DataGridView)
        ' Calls the protected OnKeyDown by reflection, so the grid's Enter handling runs without
        ' focus or a real key press.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, {New KeyEventArgs(Keys.Enter)})
    End Sub
End Module
