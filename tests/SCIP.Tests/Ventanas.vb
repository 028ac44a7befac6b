Imports System.Reflection
Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Drives the program's windows as a user would, for the jobs' tests.
''' </summary>
Friend Module Ventanas
    ''' <summary>
    ''' Runs a step that opens modal windows and answers them: each message box gets the next
    ''' answer (the text of one of its buttons; "OK" once none is left) and its text is kept;
    ''' any other window that opens is handed to alVentana, or closed.
    ''' </summary>
    Public Function Responde(ByVal paso As Action, Optional ByVal respuestas As String() = Nothing, Optional ByVal alVentana As Action(Of Form) = Nothing, Optional ByVal propia As Form = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim cola As New Queue(Of String)(If(respuestas, New String() {}))
        Dim vistas As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        If propia IsNot Nothing Then vistas.Add(propia)
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If vistas.Contains(f) OrElse Not f.Visible Then Continue For
                                       vistas.Add(f)
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           textos.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           Dim texto As String = If(cola.Count > 0, cola.Dequeue(), "OK")
                                           Dim boton As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = texto)
                                           If boton Is Nothing Then f.Close() Else boton.PerformClick()
                                       ElseIf alVentana IsNot Nothing Then
                                           alVentana(f)
                                       Else
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            paso()
        Finally
            reloj.Stop()
        End Try
        Return textos
    End Function

    ''' <summary>Shows a window and lets its Load run, answering what it asks.</summary>
    Public Function Abre(ByVal f As Form, ParamArray respuestas As String()) As List(Of String)
        Return Responde(Sub()
                            f.Show()
                            Application.DoEvents()
                        End Sub, respuestas, propia:=f)
    End Function

    ''' <summary>Starts from the shipped database, rebuilt from its SQL text.</summary>
    Public Sub BaseDeDatosNueva()
        IO.File.Delete(IO.Path.Combine(modCliente.strRutaProyectoGlobal, "basedatos", "SCIP.mdb"))
    End Sub

    Public Function Consulta(ByVal sql As String) As DataTable
        Return New clsGlobal().GetDataTable(sql)
    End Function
End Module
