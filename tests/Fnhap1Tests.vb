''' <summary>
''' Exercises fnhap1 on a new database file in each test, mostly with three rows in hd1. Each test
''' checks what the boxes show and what the file holds after clicks. Clicks go through PerformClick,
''' message box texts are caught with Hopthoai, and the key tests depend on focus and the message
''' loop.
''' </summary>
Public Class Fnhap1Tests
    ''' <summary>
    ''' Row 02 has a NULL d3, so the form shows an empty box there.
    ''' </summary>
    Const Dong = "insert into hd1 (dv,d1,d2,d3,d4,d5) values ('01',1,2,3,4,5),('02',10,20,NULL,40,50),('03',7,8,9,10,11);"

    ''' <summary>
    ''' Values are joined with single spaces, so each empty box adds an extra space.
    ''' </summary>
    Private Function Hien(ByVal f As fnhap1) As String
        Return String.Join(" ", f.dv.Text, f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text, f.Tid.Text)
    End Function

    <Fact>
    Sub Opening_a_table_shows_its_first_row()
        Using f = Mo(Of fnhap1)(TaoTep(Dong), "hd1", 5)
            Assert.Equal("Thống kê cấp huyện", f.Text)
            Assert.Equal("D5", f.Label5.Text)
            ' Only labels up to the field count are renamed; Label6 keeps its designer text.
            Assert.Equal("Label6", f.Label6.Text)
            Assert.Equal("01 1 2 3 4 5 1", Hien(f))
        End Using
    End Sub

    <Fact>
    Sub Browsing_moves_between_rows_and_stops_at_the_ends()
        Using f = Mo(Of fnhap1)(TaoTep(Dong), "hd1", 5)
            f.Forward.PerformClick()
            ' The double space is the NULL d3 shown as an empty box.
            Assert.Equal("02 10 20  40 50 2", Hien(f))
            f.Last.PerformClick()
            Assert.Equal("03 7 8 9 10 11 3", Hien(f))
            Assert.Equal({"Bản ghi cuối!"}, Hopthoai(Sub() f.Forward.PerformClick()))
            Assert.Equal("03 7 8 9 10 11 3", Hien(f))
            f.Previous.PerformClick()
            Assert.Equal("02", f.dv.Text)
            f.first.PerformClick()
            Assert.Equal("01", f.dv.Text)
            Assert.Equal({"Bản ghi đầu!"}, Hopthoai(Sub() f.Previous.PerformClick()))
            Assert.Equal("01", f.dv.Text)
        End Using
    End Sub
    <Fact>
    Sub Adding_and_saving_inserts_a_row_and_shows_it()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap1)(tep, "hd1", 5)
            f.Bthem.PerformClick()
            Assert.Equal("      ", Hien(f))
            f.dv.Text = "04"
            f.TextBox1.Text = "6"
            f.Bghi.PerformClick()
            Assert.Equal("04 6     4", Hien(f))
            ' SQLite returns integers as Int64, hence the Long literals.
            Assert.Equal(6L, Sql(tep, "select d1 from hd1 where id=4"))
            Assert.Equal(DBNull.Value, Sql(tep, "select d2 from hd1 where id=4"))
            ' The saved row is no longer new: saving again updates it.
            f.TextBox2.Text = "8"
            f.Bghi.PerformClick()
            Assert.Equal(4L, Sql(tep, "select count(*) from hd1"))
            Assert.Equal(8L, Sql(tep, "select d2 from hd1 where id=4"))
        End Using
    End Sub

    <Fact>
    Sub Editing_and_saving_updates_the_shown_row()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap1)(tep, "hd1", 5)
            ' A row reached by browsing after Thêm is a saved one.
            f.Bthem.PerformClick()
            ' Thêm leaves CurrentRow at 0, so Forward shows index 1, the row with id 2.
            f.Forward.PerformClick()
            f.dv.Text = "22"
            f.TextBox3.Text = "33"
            f.TextBox5.Text = ""
            f.Bghi.PerformClick()
            Assert.Equal("22 10 20 33 40  2", Hien(f))
            Assert.Equal(3L, Sql(tep, "select count(*) from hd1"))
            ' ifnull keeps the NULL d5 from making the whole concatenation NULL.
            Assert.Equal("22 33 ", Sql(tep, "select dv || ' ' || d3 || ' ' || ifnull(d5, '') from hd1 where id=2"))
        End Using
    End Sub

    <Fact>
    Sub Deleting_removes_the_row_and_shows_the_one_now_in_its_place()
        Dim tep = TaoTep(Dong)
        Using f = Mo(Of fnhap1)(tep, "hd1", 5)
            f.Bxoa.PerformClick()
            Assert.Equal("02", f.dv.Text)
            Assert.Equal(0L, Sql(tep, "select count(*) from hd1 where id=1"))
            f.Last.PerformClick()
            ' Last shows id 3. Deleting it leaves one row, so CurrentRow is clamped from 1 to 0,
            ' and 02 shows.
            f.Bxoa.PerformClick()
            Assert.Equal("02", f.dv.Text)
            Assert.Equal(1L, Sql(tep, "select count(*) from hd1"))
        End Using
    End Sub

    <Fact>
    Sub Exit_saves_a_new_row_first()
        Dim tep = TaoTep(Dong)
        ' No Using here, because ExitNow closes the form and the test checks that it is disposed.
        Dim f = Mo(Of fnhap1)(tep, "hd1", 5)
        f.Bthem.PerformClick()
        f.dv.Text = "05"
        f.ExitNow.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("05", Sql(tep, "select dv from hd1 where id=4"))
    End Sub

    <Fact>
    Sub The_caption_follows_the_table_prefix()
        Dim tep = TaoTep()
        For Each b In {"td1", "ha1"}
            Using f = Mo(Of fnhap1)(tep, b, 5)
                Assert.Equal(If(b = "td1", "Thống kê cấp tỉnh", "Thống kê cấp tỉnh + huyện"), f.Text)
            End Using
        Next
    End Sub

    <Fact>
    Sub An_empty_table_shows_empty_boxes_and_exit_saves_no_empty_row()
        Dim tep = TaoTep()
        Dim f = Mo(Of fnhap1)(tep, "hd1", 5)
        Assert.Equal("      ", Hien(f))
        ' Exit on an empty table calls Ghi with no dv, so the message shows, nothing is inserted,
        ' and the form still closes.
        Assert.Equal({"Chưa nhập mã đơn vị, không ghi!"}, Hopthoai(Sub() f.ExitNow.PerformClick()))
        Assert.True(f.IsDisposed)
        Assert.Equal(0L, Sql(tep, "select count(*) from hd1"))
    End Sub

    <Fact>
    Sub Enter_Down_and_Up_move_the_focus()
        ' The keys need the message loop of Application.Run, which Sub Main starts.
        Dim f As fnhap1 = Nothing
        Dim focus As New List(Of String)
        ' The count "5" is at most 103, so Sub Main runs fnhap1. Steps run on timer ticks, so each
        ' key is handled before focus is read.
        Chay({TaoTep(Dong), "hd1", "5"},
             Sub()
                 f = Application.OpenForms.OfType(Of fnhap1).Single()
                 f.dv.Focus()
                 SendKeys.Send("{ENTER}")
             End Sub,
             Sub()
                 focus.Add(f.ActiveControl.Name)
                 SendKeys.Send("{DOWN}")
             End Sub,
             Sub()
                 focus.Add(f.ActiveControl.Name)
                 SendKeys.Send("{UP}")
             End Sub,
             Sub() focus.Add(f.ActiveControl.Name))
        Assert.Equal({"TextBox1", "TextBox2", "TextBox1"}, focus)
    End Sub

    <Fact>
    Sub D_boxes_take_digits_only()
        Using f = Mo(Of fnhap1)(TaoTep(Dong), "hd1", 5)
            f.Activate()
            For Each box As TextBox In {f.dv, f.TextBox5}
                box.Focus()
                ' dv goes 01 to 01x9 to 01x to 01x8. TextBox5 drops the x, then goes 59 to 5 to
                ' 58.
                SendKeys.SendWait("{END}x9{BS}8")
                Application.DoEvents()
            Next
            Assert.Equal("01x8", f.dv.Text)
            Assert.Equal("58", f.TextBox5.Text)
        End Using
    End Sub
End Class
