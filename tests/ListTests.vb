''' <summary>
''' Exercises the fnhap1 list panel (thung, holding the grid dluoi) on table hd1, which has 5 fields
''' and starts with the three rows in Dong. Each test opens the panel with Bshowdata. It then
''' filters with Button1, saves with Button2, deletes with Button3 or goes back with bthungt.
''' Results are checked through Luoi and Sql.
''' </summary>
Public Class ListTests
    ''' <summary>
    ''' The rows get ids 1 to 3 in this order, and the second leaves d3 NULL.
    ''' </summary>
    Const Dong = "insert into hd1 (dv,d1,d2,d3,d4,d5) values ('01',1,2,3,4,5),('02',10,20,NULL,40,50),('01',7,8,9,10,11);"

    ' The unit codes of the rows that the grid shows, its new row left out.
    Private Function Luoi(ByVal f As fnhap1) As String
        Return String.Join(" ", f.dluoi.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("dv").Value.ToString))
    End Function

    <Fact>
    Sub Show_list_opens_the_panel_with_the_rows_in_the_grid()
        Using f = Mo(Of fnhap1)(TaoTep(Dong), "hd1", 5)
            f.Bshowdata.PerformClick()
            Application.DoEvents()
            Assert.True(f.thung.Visible)
            ' The grid takes its columns in table order: dv, d1 to d5, then id last.
            Assert.Equal("dv d1 d2 d3 d4 d5 id", String.Join(" ", f.dluoi.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.DataPropertyName)))
            Assert.Equal("01 02 01", Luoi(f))
        End Using
    End Sub

    <Fact>
    Sub Filter_shows_the_rows_of_one_unit_and_an_empty_code_all()
        Using f = Mo(Of fnhap1)(TaoTep(Dong), "hd1", 5)
            f.Bshowdata.PerformClick()
            f.ldv.Text = "02"
            f.Button1.PerformClick()
            Assert.Equal("02", Luoi(f))
            f.ldv.Text = ""
            f.Button1.PerformClick()
            ' An empty code clears the filter and brings back all three rows in id order.
            Assert.Equal("01 02 01", Luoi(f))
        End Using
    End Sub

    <Fact>
    Sub Save_writes_edited_cells_and_added_rows()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap1)(tep, "hd1", 5)
            f.Bshowdata.PerformClick()
            Application.DoEvents()
            ' Rows(1) is id 2, whose d3 starts NULL.
            f.dluoi.Rows(1).Cells("d3").Value = 30
            ' A new row at the bottom of the grid, begun as the grid begins one on Windows (Mono's grid
            ' fails when its own new row is typed into; see README), then typed in.
            f.BindingContext(f.dluoi.DataSource).AddNew()
            f.dluoi.EditingControl.Text = "04"
            ' Rows(3) is the added row, after the three stored ones, so 44 goes into its d1.
            f.dluoi.CurrentCell = f.dluoi.Rows(3).Cells("d1")
            f.dluoi.EditingControl.Text = "44"
            f.Button2.PerformClick()
            Assert.Equal(30L, Sql(tep, "select d3 from hd1 where id=2"))
            ' The added row is inserted with id 4.
            Assert.Equal("04 44", Sql(tep, "select dv || ' ' || d1 from hd1 where id=4"))
            Assert.Equal("01 02 01 04", Luoi(f))
        End Using
    End Sub

    <Fact>
    Sub Delete_removes_the_selected_rows_from_the_grid_and_the_database()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap1)(tep, "hd1", 5)
            f.Bshowdata.PerformClick()
            Application.DoEvents()
            f.dluoi.ClearSelection()
            f.dluoi.Rows(0).Selected = True
            f.dluoi.Rows(2).Selected = True
            f.Button3.PerformClick()
            Assert.Equal("02", Luoi(f))
            ' Rows 0 and 2 held ids 1 and 3, so only id 2 remains.
            Assert.Equal("2", Sql(tep, "select group_concat(id) from hd1").ToString)
        End Using
    End Sub

    <Fact>
    Sub Back_shows_the_record_view_with_what_the_list_changed()
        Using f = Mo(Of fnhap1)(TaoTep(Dong), "hd1", 5)
            ' Last leaves the record view on id 3, the row that Rows(2) then deletes.
            f.Last.PerformClick()
            f.Bshowdata.PerformClick()
            Application.DoEvents()
            f.dluoi.ClearSelection()
            f.dluoi.Rows(2).Selected = True
            f.Button3.PerformClick()
            f.dluoi.Rows(0).Cells("d1").Value = 5
            f.Button2.PerformClick()
            f.bthungt.PerformClick()
            Assert.False(f.thung.Visible)
            ' With its own row deleted, the record view comes back on id 2 (02 with d1 10), and
            ' First then shows id 1 with its edited d1.
            Assert.Equal("02 10", f.dv.Text & " " & f.TextBox1.Text)
            f.first.PerformClick()
            Assert.Equal("01 5", f.dv.Text & " " & f.TextBox1.Text)
        End Using
    End Sub
End Class
