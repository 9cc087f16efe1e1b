' Edits one database table, named by _bang, whose rows hold a unit code dv, numeric fields d1 to
' d_struongp1 and an id. The load handler builds the select into msql and fills ds, and Naplai and
' the grid save reuse msql, so the column list stays the same everywhere. CurrentRow indexes
' ds.Tables(_bang), and ShowData copies that row into dv, Tid and the text boxes. bgmoi, which
' Bthem sets and ShowData clears, decides together with an empty Tid whether Bghi inserts or
' updates. Each write to the database is followed by Naplai, which refills the table from the
' database.
Imports System
Imports System.Data.OleDb
Partial Public Class fnhap1
    Inherits System.Windows.Forms.Form

    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim c As Control
        Dim da As OleDbDataAdapter

        ' Only the first two characters of the table name choose the title; a name with none of
        ' these prefixes keeps the designer's title.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Me.Text = "Thống kê cấp tỉnh + huyện"

        dv.Text = ""
        ' Controls are found by name, so the form must hold label1..labelN and textbox1..textboxN
        ' for N = _struongp1, or the lookup returns Nothing and setting Text fails.
        For i = 1 To _struongp1
            Me.Controls("label" & i.ToString).Text = "D" & i
            Me.Controls("textbox" & i.ToString).Text = ""
        Next

        For Each c In Me.Controls
            If TypeOf (c) Is TextBox Then
                ' Only text boxes whose names start with "TextBox" get the digit filter; other
                ' text boxes accept any text.
                If Mid(c.Name, 1, 7) = "TextBox" Then AddHandler c.KeyPress, New KeyPressEventHandler(AddressOf txt_KeyPress)
            End If
        Next

        con.ConnectionString = _fdata
        CurrentRow = 0

        con.Open()

        ' With _struongp1 = 2 and a table T, the query is "select dv,d1 as d1,d2 as d2,id from T".
        msql = "select dv"
        For i = 1 To _struongp1
            msql = msql & ",d" & i.ToString & " as d" & i.ToString
        Next

        msql = msql & ",id from " & _bang

        da = New OleDbDataAdapter(msql, con)
        ' The table inside ds takes the name _bang, which every other method uses to reach it.
        da.Fill(ds, _bang)
        da.Dispose()
        ShowData(CurrentRow)

        con.Close()

    End Sub
    Private Sub ShowData(ByVal vitri As Integer)
        ' The row shown is a saved one, which Ghi updates, even after Thêm.
        bgmoi = False
        ' An index past the last row raises an exception that is caught and shown.
        If ds.Tables(_bang).Rows.Count > 0 Then

            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                Tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                For i = 1 To _struongp1
                    Me.Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString).ToString
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            dv.Text = Nothing
            Tid.Text = Nothing
            For i = 1 To _struongp1
                Me.Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If
    End Sub

    Private Sub ExitNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNow.Click
        ' An empty Tid means the shown entry was never saved, so it is written before closing;
        ' Bghi still refuses it when dv is empty.
        If Tid.Text = Nothing Then Bghi_Click(sender, e)
        ds.Dispose()
        ds.Clear()
        con.Close()
        Me.Close()
    End Sub
    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles first.Click
        CurrentRow = 0
        ShowData(CurrentRow)
    End Sub

    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous.Click
        If CurrentRow <> 0 Then
            CurrentRow = CurrentRow - 1
            ShowData(CurrentRow)
        Else
            MsgBox("Bản ghi đầu!")
        End If
    End Sub

    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow = CurrentRow + 1
            ShowData(CurrentRow)
        End If
    End Sub

    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub nhap_down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter and Down move to the next control and Up to the previous one, by sending Tab or
        ' Shift+Tab; the key itself is suppressed, so it reaches no control.
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Or e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If e.KeyData = Keys.Up Then
                System.Windows.Forms.SendKeys.Send("+{TAB}")
            Else
                System.Windows.Forms.SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'Phim xoá lùi - cho phép
        If Not e.KeyChar = ControlChars.Back Then
            If Char.IsNumber(e.KeyChar) Then
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Bthem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bthem.Click
        dv.Text = ""
        Tid.Text = ""
        For i = 1 To _struongp1
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        ' The flag makes the next Ghi insert even though a row was shown before.
        bgmoi = True
        dv.Focus()
    End Sub

    Private Sub Bghi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghi.Click
        Dim cmd As OleDbCommand
        Dim sql As String
        Dim gt As String = ""
        Dim moi As Boolean = bgmoi Or Tid.Text = ""

        If dv.Text = "" Then
            MsgBox("Chưa nhập mã đơn vị, không ghi!")
            Exit Sub
        End If

        ' msql keeps the select of nhap_Load, which Naplai runs again.
        If moi Then
            ' With _struongp1 = 2 this builds "insert into T (dv,d1,d2) values (?,?,?)", and the
            ' update branch builds "update T set dv=?,d1=?,d2=? where id=?".
            sql = "insert into " & _bang & " (dv"
            gt = ") values (?"
            For i = 1 To _struongp1
                sql = sql & ",d" & i.ToString
                gt = gt & ",?"
            Next
            sql = sql & gt & ")"
        Else
            sql = "update " & _bang & " set dv=?"
            For i = 1 To _struongp1
                sql = sql & ",d" & i.ToString & "=?"
            Next
            sql = sql & " where id=?"
        End If

        con.Open()
        cmd = New OleDbCommand(sql, con)
        ' OleDb binds the ? markers by position, not by name, so parameters are added in column
        ' order: dv, then d1..dN, and id only for an update.
        cmd.Parameters.AddWithValue("dv", dv.Text)
        ' An empty box is saved as NULL.
        For i = 1 To _struongp1
            If Me.Controls("textbox" & i.ToString).Text = "" Then
                cmd.Parameters.AddWithValue("d" & i.ToString, DBNull.Value)
            Else
                cmd.Parameters.AddWithValue("d" & i.ToString, Me.Controls("textbox" & i.ToString).Text)
            End If
        Next
        If Not moi Then cmd.Parameters.AddWithValue("id", Tid.Text)
        cmd.ExecuteNonQuery()
        ' Naplai runs while the connection is still open, so the refill sees the row just written.
        Naplai()
        con.Close()

        ' A new row has the highest id, so it comes last.
        If moi Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub Bxoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        Dim cmd As OleDbCommand

        con.Open()
        cmd = New OleDbCommand("delete from " & _bang & " where id=?", con)
        cmd.Parameters.AddWithValue("id", Tid.Text)
        cmd.ExecuteNonQuery()
        Naplai()
        con.Close()

        ' With 5 rows and row 4 deleted, 4 remain and CurrentRow drops to 3; deleting the only row
        ' gives -1, which ShowData treats as an empty table.
        If CurrentRow > ds.Tables(_bang).Rows.Count - 1 Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    ' The grid is bound again after the fill: it does not follow a table that is cleared and filled.
    Private Sub Naplai()
        Dim da As New OleDbDataAdapter(msql, con)
        dluoi.DataSource = Nothing
        ds.Tables(_bang).Clear()
        ' Clear keeps the table's columns, so Fill only adds the rows back.
        da.Fill(ds, _bang)
        da.Dispose()
        dluoi.DataSource = ds.Tables(_bang)
    End Sub

    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        dluoi.DataSource = ds.Tables(_bang)
        thung.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty unit code shows all rows again. The grid is bound again, as in Naplai.
        dluoi.DataSource = Nothing
        If ldv.Text = "" Then
            ds.Tables(_bang).DefaultView.RowFilter = ""
        Else
            ' Quotes are doubled, so O'Ha becomes 'O''Ha' in the filter. The filter sits on the
            ' table's DefaultView, so it stays in effect across later refills until an empty code
            ' clears it.
            ds.Tables(_bang).DefaultView.RowFilter = "dv = '" & ldv.Text.Replace("'", "''") & "'"
        End If
        dluoi.DataSource = ds.Tables(_bang)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim da As New OleDbDataAdapter(msql, con)
        ' The command builder derives the insert, update and delete commands from msql, using the
        ' id column selected there to find rows to update or delete.
        Dim cb As New OleDbCommandBuilder(da)

        ' Both calls push a pending cell edit into its DataRow so that Update sees it; the refill
        ' afterwards brings in the ids the database gave new rows.
        dluoi.EndEdit()
        Me.BindingContext(ds.Tables(_bang)).EndCurrentEdit()
        con.Open()
        da.Update(ds.Tables(_bang))
        Naplai()
        con.Close()
        da.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Selected rows are copied to an array first because deleting bound rows changes
        ' SelectedRows during the loop; with nothing selected the array is empty.
        Dim chon(dluoi.SelectedRows.Count - 1) As DataGridViewRow

        ' The cell being edited is left first, so that its text is not written to another row.
        dluoi.SelectedRows.CopyTo(chon, 0)
        dluoi.CurrentCell = Nothing
        For Each r As DataGridViewRow In chon
            ' The new-row placeholder is skipped. Delete only marks rows, and Button2_Click then
            ' sends those deletions to the database.
            If Not r.IsNewRow Then CType(r.DataBoundItem, DataRowView).Delete()
        Next
        Button2_Click(sender, e)
    End Sub

    Private Sub bthungt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthungt.Click
        thung.Visible = False
        ' Rows may have been removed in the list, so the index is brought back within range before
        ' the form shows it.
        If CurrentRow > ds.Tables(_bang).Rows.Count - 1 Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ' A table that was empty (CurrentRow -1) may have rows added in the list.
        If CurrentRow < 0 Then CurrentRow = 0
        ShowData(CurrentRow)
    End Sub
End Class
