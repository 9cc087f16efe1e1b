''' <summary>
''' Checks Module1.Main. Given a database file, a table and a field count, it opens fnhap1 titled
''' and filled from the first row. Given only two arguments, it shows one usage message and opens no
''' form.
''' </summary>
Public Class MainTests
    <Fact>
    Sub Main_opens_fnhap1_on_the_file_and_table_given()
        Dim seen As String = ""
        Chay({TaoTep("insert into td1 (dv,d1) values ('07',3);"), "td1", "5"},
             Sub()
                 Dim f = Application.OpenForms.OfType(Of fnhap1).Single()
                 seen = f.Text & " " & f.dv.Text & " " & f.TextBox1.Text
             End Sub)
        Assert.Equal("Thống kê cấp tỉnh 07 3", seen)
    End Sub

    <Fact>
    Sub Main_without_three_arguments_shows_the_usage_and_ends()
        Dim texts = Hopthoai(Sub() Module1.Main({"x.db", "hd1"}))
        Assert.StartsWith("Cách dùng", Assert.Single(texts))
        Assert.Empty(Application.OpenForms.OfType(Of fnhap1))
    End Sub
End Class
