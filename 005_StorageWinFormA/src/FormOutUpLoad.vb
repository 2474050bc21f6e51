' Loads a fixed-width text file into a grid for preview, lets the user delete selected rows or
' clear everything, and then passes the remaining goods codes to OutAttemper as a search
' condition. The file is picked through the path editor's button, and only names ending in
' "_ApplyUpLoad.txt" are accepted. Preview parses each line into a new DataTable that becomes the
' grid's source. Delete and upload both read that table back from DG.DataSource, and T_total shows
' its row count.
Imports StorageCommonA
Imports StorageDataAccessA
Public Class FormOutUpLoad : Inherits FormCss
    ''' <summary>
    ''' Upload hands its goods-code condition to this form's searchgoods method.
    ''' </summary>
    Friend OutAttemper As New FormOutAttemper

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    Private Sub b_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_preview.Click
        Dim sr As System.IO.StreamReader = Nothing
        Try
            If Me.B_pathway.Text = "" Then
                MsgBox("路径不能为空")
                Exit Sub
            End If
            sr = New System.IO.StreamReader(Me.B_pathway.Text)
            Dim dt As New DataTable
            Dim dc1, dc2, dc3, dc4, dc5 As New DataColumn
            Dim iRowNum As Integer
            iRowNum = 0
            dc1.ColumnName = "货物编号"
            dc2.ColumnName = "货物名称"
            dc3.ColumnName = "件数"
            dc4.ColumnName = "重量"
            dc5.ColumnName = "体积"
            dt.Columns.Add(dc1)
            dt.Columns.Add(dc2)
            dt.Columns.Add(dc3)
            dt.Columns.Add(dc4)
            dt.Columns.Add(dc5)

            ' Peek returns -1 at end of stream. A line shorter than 60 characters makes Substring
            ' throw, so the catch shows the error and the grid keeps its previous source.
            While sr.Peek > -1 '循环至无行为止
                Dim dr As DataRow = dt.NewRow()
                Dim strinput As String = sr.ReadLine()
                ' Fixed columns: characters 0–19 are the code, 20–29 the name, 30–39 the count,
                ' 40–49 the weight and 50–59 the volume, each trimmed.
                dr(0) = strinput.Substring(0, 20).Trim()
                dr(1) = strinput.Substring(20, 10).Trim()
                dr(2) = strinput.Substring(30, 10).Trim()
                dr(3) = strinput.Substring(40, 10).Trim()
                dr(4) = strinput.Substring(50, 10).Trim()
                dt.Rows.Add(dr)
            End While
            Me.DG.DataSource = dt
            Me.T_total.Text = dt.Rows.Count
            sr.Close()
        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            If Not sr Is Nothing Then sr.Close()
        End Try
    End Sub

    Private Sub B_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete.Click
        Try
            If Me.DG.VisibleRowCount = 0 Then
                Exit Sub
            End If
            Dim dt As New DataTable
            dt = Me.DG.DataSource
            If Me.DG.DataSource Is Nothing Then
                Exit Sub
            End If
            Dim alIndex As New ArrayList
            Dim dv As DataView = dt.DefaultView
            Dim i As Integer
            ' Selected rows are collected first and deleted afterwards, so deleting does not shift
            ' the view indices still being checked.
            For i = 0 To dv.Count - 1
                If Me.DG.IsSelected(i) Then
                    alIndex.Add(dv(i).Row)
                End If
            Next
            For i = 0 To alIndex.Count - 1
                CType(alIndex(i), DataRow).Delete()
            Next
            ' AcceptChanges drops the deleted rows, so Rows.Count then counts only the rows that
            ' remain.
            dt.AcceptChanges()
            Me.T_total.Text = dt.Rows.Count
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub b_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_clear.Click
        StorageCommonA.FormCss.ClearControl(Me.GroupBox1)
        Dim dt As New DataTable
        Me.DG.DataSource = dt
        Me.T_total.Text = ""
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    Private Sub B_upload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_upload.Click
        Dim strwhere As String = ""
        Dim objgoodsDB As New GoodsDB
        Dim dt As New DataTable
        Dim dtstock As New DataTable
        Dim iRowNum As Integer

        ' Starting with the '0 entry keeps the IN list non-empty even when the table has no rows.
        Dim strgoods As String = " ('0"
        dt = Me.DG.DataSource
        If Me.DG.VisibleColumnCount = 0 Then
            Exit Sub
        End If
        For iRowNum = 0 To CType(Me.DG.DataSource, DataTable).Rows.Count - 1
            ' Doubling single quotes keeps each code inside its own SQL string literal.
            strgoods = strgoods & "','" & Replace(dt.Rows(iRowNum)(0).ToString(), "'", "''")
        Next
        strwhere = "and " & "货物编号" & " in " & strgoods & "'"
        ' This form closes and disposes itself right after handing over the condition.
        OutAttemper.searchgoods(strwhere)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_pathway_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_pathway.ButtonClick
        If Me.OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Dim filepath As String = Me.OpenFileDialog1.FileName
            ' Any other file name leaves the current path unchanged.
            If Not filepath.EndsWith("_ApplyUpLoad.txt") Then
                MsgBox("选择文件类型不对")

            Else
                Me.B_pathway.Text = filepath
            End If
        End If
    End Sub

End Class
