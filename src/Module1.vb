''' <summary>
''' Puts the data file, table name and field count from the command line into globals the entry
''' forms read, then runs the form with enough boxes.
''' </summary>
Module Module1
    Public _bang As String
    Public _struongp1 As Integer
    Public _fdata As String

    Sub Main(ByVal args() As String)
        If args.Length < 3 Then
            MsgBox("Cách dùng: b33 <tệp dữ liệu> <tên bảng> <số trường>")
            Exit Sub
        End If
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & args(0)
        _bang = args(1)
        _struongp1 = CInt(args(2))
        ' fnhap1 holds 103 fields, fnhap2 more.
        If _struongp1 > 103 Then
            Application.Run(New fnhap2)
        Else
            Application.Run(New fnhap1)
        End If
    End Sub
End Module
