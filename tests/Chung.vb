<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: a database made from data/b33.sql, the form opened as Sub Main opens it,
' and the message boxes that a click opens.
Module Chung
    ' A new SQLite file made from data/b33.sql, then the given SQL run on it.
    Function TaoTep(Optional ByVal them As String = "") As String
        Dim tep = IO.Path.GetTempFileName()
        Sql(tep, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "b33.sql")) & them)
        Return tep
    End Function

    ' Runs SQL on the file and returns the first value it gives.
    Function Sql(ByVal tep As String, ByVal lenh As String) As Object
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & tep)
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = lenh
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Sets the globals as Sub Main does and shows the form.
    Function Mo(Of T As {Form, New})(ByVal tep As String, ByVal bang As String, ByVal n As Integer) As T
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & tep
        _bang = bang
        _struongp1 = n
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Starts b33 with Sub Main on these arguments and, inside its message loop, runs one step a
    ' timer tick; then closes the forms that are left open.
    Sub Chay(ByVal args() As String, ByVal ParamArray steps() As Action)
        Dim i = 0
        Dim loi As Exception = Nothing
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               Try
                                   If i < steps.Length Then
                                       i += 1
                                       steps(i - 1)()
                                       Return
                                   End If
                               Catch ex As Exception
                                   loi = ex
                               End Try
                               t.Stop()
                               For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        Module1.Main(args)
        t.Dispose()
        If loi IsNot Nothing Then Throw New Exception("step " & i, loi)
    End Sub

    ' Runs act, closes each message box that opens meanwhile and returns their texts.
    Function Hopthoai(ByVal act As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        act()
        t.Dispose()
        Return texts
    End Function
End Module
