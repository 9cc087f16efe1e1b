''' <summary>
''' Drives fnhap2 for table td2 with 150 fields, over a database built from the two rows in Dong.
''' Each test clicks the form's buttons, then reads its controls, the texts Hopthoai returns and the
''' values Sql queries. The tests cover opening and browsing, adding, saving and deleting in the
''' record view, and the list panel.
''' </summary>
Public Class Fnhap2Tests
    ''' <summary>
    ''' The rows get ids 1 and 2, and the second leaves d104 and d150 NULL, so browsing to it shows
    ''' those boxes empty.
    ''' </summary>
    Const Dong = "insert into td2 (dv,d1,d104,d150) values ('01',1,104,150),('02',2,NULL,NULL);"

    <Fact>
    Sub Main_opens_fnhap2_for_more_than_103_fields_with_the_first_row_and_browsing()
        Dim seen As New List(Of String)
        Chay({TaoTep(Dong), "td2", "150"},
             Sub()
                 Dim f = Application.OpenForms.OfType(Of fnhap2).Single()
                 ' Label151 keeps the text Label151 while D104 and D150 are set, since the field
                 ' count given is 150.
                 seen.AddRange({f.Text, f.Label104.Text, f.Label150.Text, f.Label151.Text, f.dv.Text, f.TextBox104.Text, f.TextBox150.Text})
                 f.Last.PerformClick()
                 ' Row 02 has d150 NULL, so the pair reads just 02.
                 seen.Add(f.dv.Text & f.TextBox150.Text)
                 seen.AddRange(Hopthoai(Sub() f.Forward.PerformClick()))
                 f.First.PerformClick()
                 seen.Add(f.dv.Text)
                 seen.AddRange(Hopthoai(Sub() f.Previous.PerformClick()))
             End Sub)
        Assert.Equal({"Thống kê cấp tỉnh", "D104", "D150", "Label151", "01", "104", "150", "02", "Bản ghi cuối!", "01", "Bản ghi đầu!"}, seen)
    End Sub

    <Fact>
    Sub Adding_saving_and_deleting_write_to_the_wide_table()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap2)(tep, "td2", 150)
            f.Bthem.PerformClick()
            Assert.Equal("", f.dv.Text & f.Tid.Text & f.TextBox150.Text)
            f.dv.Text = "03"
            f.TextBox150.Text = "9"
            f.Bghi.PerformClick()
            ' The first save inserts, and the new row takes id 3, after the two stored rows.
            Assert.Equal("3", f.Tid.Text)
            Assert.Equal("03 9", Sql(tep, "select dv || ' ' || d150 from td2 where id=3"))
            f.TextBox104.Text = "7"
            ' A second save while Tid holds 3 updates that row instead of adding another.
            f.Bghi.PerformClick()
            Assert.Equal(7L, Sql(tep, "select d104 from td2 where id=3"))
            f.Bxoa.PerformClick()
            ' Deleting id 3 leaves the form on row 02.
            Assert.Equal("02", f.dv.Text)
            ' After Thêm, a row reached by browsing is saved in its place.
            f.Bthem.PerformClick()
            f.First.PerformClick()
            f.Bghi.PerformClick()
            Assert.Equal(2L, Sql(tep, "select count(*) from td2"))
            ' Thêm followed by exitnow with dv still empty gives only this message and writes
            ' nothing.
            Assert.Equal({"Chưa nhập mã đơn vị, không ghi!"}, Hopthoai(Sub()
                                                                          f.Bthem.PerformClick()
                                                                          f.exitnow.PerformClick()
                                                                      End Sub))
            Assert.Equal(2L, Sql(tep, "select count(*) from td2"))
        End Using
    End Sub

    <Fact>
    Sub The_list_view_filters_saves_deletes_and_goes_back()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap2)(tep, "td2", 150)
            f.Bshowdata.PerformClick()
            Application.DoEvents()
            Assert.True(f.thung.Visible)
            ' The 150 field columns plus dv and id.
            Assert.Equal(152, f.dluoi.Columns.Count)
            f.ldv.Text = "02"
            f.Button1.PerformClick()
            ' One row of unit 02 plus the grid's new row.
            Assert.Equal(2, f.dluoi.Rows.Count)
            f.dluoi.Rows(0).Cells("d150").Value = 50
            f.Button2.PerformClick()
            Assert.Equal(50L, Sql(tep, "select d150 from td2 where id=2"))
            f.dluoi.ClearSelection()
            f.dluoi.Rows(0).Selected = True
            f.Button3.PerformClick()
            Assert.Equal(1L, Sql(tep, "select count(*) from td2"))
            f.bthungt.PerformClick()
            Assert.False(f.thung.Visible)
            ' Row 02 is gone, so the record view comes back on 01.
            Assert.Equal("01", f.dv.Text)
        End Using
    End Sub
End Class
