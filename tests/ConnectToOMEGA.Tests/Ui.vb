<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's forms for a test and answers the modal boxes they show.
''' </summary>
Public Module Ui
    Public Const Products As String = "HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM"

    ' Opens the settings window; with forget, on an empty registry of the tests' own.
    Public Function OpenSettings(Optional ByVal forget As Boolean = False) As frmConnectDB
        If forget Then
            If String.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")) Then
                Throw New InvalidOperationException("Set MONO_REGISTRY_PATH to a folder of the tests' own.")
            End If
            Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\WelleTia", False)
        End If
        Dim form As New frmConnectDB
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs action; each modal window it opens is given to reply, or else closed, and the text of a
    ' message box (or the name of another window) is returned in order.
    Public Function Answer(ByVal action As Action, Optional ByVal reply As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not open.Modal OrElse before.Contains(open) Then Continue For
                                       Dim text = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       texts.Add(If(text Is Nothing, open.Name, CStr(text.GetValue(open))))
                                       If reply Is Nothing Then open.Close() Else reply(open)
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

    Public Function Click(ByVal button As Button) As List(Of String)
        Return Answer(AddressOf button.PerformClick)
    End Function
End Module
