' Runs one SQL statement against many selected grid rows by batching their key values into
' parenthesized lists. Update stores the statement prefix and starts OpUpdate at row 0. OpUpdate
' appends quoted values of column i from the selected rows until the text passes 3700 characters,
' hands the batch to oPSql, and then recurses from the next row. MassUpdate2 and MassUpdate3
' override oPSql to run two or three prefixes with the same list. Errors set hasError and show a
' message instead of propagating.
Imports System.Data
Imports System.Data.SqlClient
Imports DBOP
Imports KHVbLibrary
Imports System.Windows.Forms.DataGrid

Namespace UpdateData
    Public Class MassUpdate
        Public sql11 As String
        Public sql22 As String
        Public sql33 As String
        ''' <summary>
        ''' Set by OpUpdate or oPSql whenever they catch an exception; Update reports success as its
        ''' negation.
        ''' </summary>
        Protected hasError As Boolean
        '判断列值是否重复
        Function StrEqual(ByVal DG As DataGrid, ByVal i As Integer, ByVal str As String) As Boolean
            Dim dt As DataTable
            Dim dv As DataView
            Try
                dt = CType(DG.DataSource, DataTable)
                dv = dt.DefaultView
                Dim j As Integer
                For j = 0 To dv.Count - 1
                    With DG
                        If .IsSelected(j) = True Then
                            If .Item(j, i) = str Then
                                StrEqual = True
                                Exit Function
                            End If
                        End If
                    End With
                Next
                StrEqual = False
            Catch eg As Exception
                MsgBox(Err.Description)
            End Try
        End Function
        '批量更新
        Overridable Function Update(ByVal DG As DataGrid, ByVal sql1 As String, ByVal i As Integer) As Boolean
            sql11 = sql1
            hasError = False
            OpUpdate(DG, 0, i)
            Return Not hasError
        End Function
        '批量更新操作
        Friend Sub OpUpdate(ByVal DG As DataGrid, ByVal j As Integer, ByVal i As Integer)
            Dim dt As DataTable
            Dim dv As DataView
            Dim k As Integer
            Dim nextRow As Integer
            Try
                dt = CType(DG.DataSource, DataTable)
                dv = dt.DefaultView
                Dim sqlBac As String
                ' Seeding the list with 0 keeps it valid when no row is selected, giving " (0)".
                sqlBac = " (0"
                For k = j To dv.Count - 1
                    If DG.IsSelected(k) = True Then
                        With DG
                            sqlBac = sqlBac & ",'" & Replace(Convert.ToString(.Item(k, i)), "'", "''") & "'"
                            ' The value that crosses the limit has already been appended, so it
                            ' belongs to this batch.
                            If sqlBac.Length > 3700 Then
                                Exit For
                            End If
                        End With
                    End If
                    ' This is skipped on Exit For, so nextRow still equals the breaking row's
                    ' index; after a break at row 5 it holds 5, and the next call starts at 6.
                    nextRow = k + 1
                Next
                '执行更新
                oPSql(sqlBac)
                ' After a full pass nextRow equals dv.Count, which ends the recursion.
                If nextRow < dv.Count - 1 Then
                    OpUpdate(DG, nextRow + 1, i)
                End If
            Catch eg As Exception
                hasError = True
                MsgBox(Err.Description)
            End Try
        End Sub
        Overridable Sub oPSql(ByVal sqlBac As String)
            Try
                Dim oPDBOP As New DBOP.DBOPA
                With oPDBOP
                    .Update(sql11 & sqlBac + ")")
                End With
            Catch eg As Exception
                hasError = True
                MsgBox(Err.Description)
            End Try
        End Sub
    End Class
    '批量更新
    Public Class MassUpdate2
        Inherits MassUpdate
        Public Sub Update(ByVal DG As DataGrid, ByVal sql1 As String, ByVal sql2 As String, ByVal i As String)
            sql11 = sql1
            sql22 = sql2
            OpUpdate(DG, 0, i)
        End Sub
        Overrides Sub oPSql(ByVal sqlBac As String)
            Try
                Dim oPDBOP As New DBOP.DBOPA
                With oPDBOP
                    .Update(sql11 & sqlBac + ")")
                    ' The second prefix must open one more parenthesis than the first, because its
                    ' list is closed with "))".
                    .Update(sql22 & sqlBac + "))")
                End With
            Catch eg As Exception
                hasError = True
                MsgBox(Err.Description)
            End Try
        End Sub
    End Class
    '批量更新
    Public Class MassUpdate3
        Inherits MassUpdate
        Public Sub Update(ByVal DG As DataGrid, ByVal sql1 As String, ByVal sql2 As String, ByVal sql3 As String, ByVal i As String)
            sql11 = sql1
            sql22 = sql2
            sql33 = sql3
            OpUpdate(DG, 0, i)
        End Sub
        Overrides Sub oPSql(ByVal sqlBac As String)
            Try
                Dim oPDBOP As New DBOP.DBOPA
                With oPDBOP
                    .Update(sql11 & sqlBac + ")")
                    .Update(sql22 & sqlBac + "))")
                    .Update(sql33 & sqlBac + "))")
                End With
            Catch eg As Exception
                hasError = True
                MsgBox(Err.Description)
            End Try
        End Sub
    End Class
End Namespace
