' Shows the day-rate rows that share one 编号 and lets the user add or amend them through FormAddDay
' dialogs. On load, a non-empty ID selects a record whose 编号 then filters the grid, while an empty
' ID gets a new "R"-prefixed number from da.add. After each dialog closes, the grid is requeried
' by that number and reformatted by RateDayDG.
Imports STMDB = StorageDataAccessA
Imports STMDG = StorageBusniessFacadeA

Public Class FormRateDay
    Inherits FormCss

#Region "方法"
    ''' <summary>
    ''' dt holds the row looked up by id, and da serves every query in the form.
    ''' </summary>
    Dim dt As New DataTable
    Dim da As New STMDB.RateDayDB
    Private Sub FormRateDay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            t_id.Text = ID
            Dim a As String
            a = t_id.Text
            If t_id.Text.Length > 0 Then
                ' CLng throws on non-numeric text, which lands in the Catch, and an empty result
                ' makes Rows.Item(0) throw as well.
                dt = da.Infoview("*", " id =" & CLng(a), "")
                With dt.Rows.Item(0)
                    T_RateDayNo.Text = .Item("编号")
                End With
                ' Single quotes are doubled so the number still forms a valid SQL literal, e.g.
                ' R1'2 becomes 'R1''2'.
                DataGrid1.DataSource = da.Infoview("*", " 编号='" & T_RateDayNo.Text.Replace("'", "''") & "'", "")
                Dim dg As New STMDG.RateDayDG(DataGrid1)
                dg.getFormatDataGrid()
            End If

            If t_id.Text.Length = 0 Then
                T_RateDayNo.Text = "R" & da.add
                ID = ""
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region

#Region "计算信息"
    Private Sub B_Amend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Amend.Click
        ' With no visible rows there is no current row to copy into the dialog.
        If DataGrid1.VisibleRowCount = 0 Then
            Return
        End If
        Dim adda As New FormAddDay
        ' Columns 0, 2, 3 and 4 are read by position, so the grid's column order must match these
        ' indexes.
        adda.t_id.Text = DataGrid1.Item(DataGrid1.CurrentRowIndex, 0).ToString
        adda.t_RateDayNo.Text = T_RateDayNo.Text
        adda.T_First.Text = DataGrid1.Item(DataGrid1.CurrentRowIndex, 2).ToString
        adda.T_End.Text = DataGrid1.Item(DataGrid1.CurrentRowIndex, 3).ToString
        adda.T_Rate.Text = DataGrid1.Item(DataGrid1.CurrentRowIndex, 4).ToString
        ' ShowDialog blocks, so the requery below runs only after the dialog is closed.
        adda.ShowDialog()
        adda.Dispose()
        DataGrid1.DataSource = da.Infoview("*", " 编号='" & T_RateDayNo.Text.Replace("'", "''") & "'", "")
        Dim dg As New STMDG.RateDayDG(DataGrid1)
        dg.getFormatDataGrid()
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    Private Sub B_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click
        Dim d As New FormAddDay
        d.t_RateDayNo.Text = T_RateDayNo.Text
        d.ShowDialog()
        d.Dispose()
        DataGrid1.DataSource = da.Infoview("*", " 编号='" & T_RateDayNo.Text.Replace("'", "''") & "'", "")
        Dim dg As New STMDG.RateDayDG(DataGrid1)
        dg.getFormatDataGrid()
    End Sub

#End Region

End Class
