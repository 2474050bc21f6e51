Imports System.Data.SqlClient
Imports DBOP

Public Class CheckGoodsInfoDB
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Infoview builds "select &lt;viewstr&gt; from [ViewGoodsInfo] where Isdel=0
    ''' &lt;selectstr&gt;&lt;orderstr&gt;" with the three fragments inserted as given, so selectstr
    ''' must begin with a connector such as " and ..." and orderstr with " order by ...". It returns
    ''' the first table of the search result. On any exception it shows a message and falls out of
    ''' the Try, so the function returns Nothing and callers must allow for that.
    ''' </summary>
    Public Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Dim StorageDB As DBOPA = Nothing
        Try
            Dim sqlstr As String = "select " + viewstr + " from [ViewGoodsInfo] where Isdel=0 " + selectstr + "" + orderstr
            StorageDB = New DBOPA
            Dim dtStorage As DataTable = StorageDB.search(sqlstr).Tables(0)
            Return dtStorage
        Catch er As Exception
            MsgBox("网络连接出错")
        Finally
            ' StorageDB is still Nothing when the DBOPA constructor throws, so this check keeps
            ' Finally from calling close on an object that was never created.
            If StorageDB IsNot Nothing Then
                StorageDB.close()
                StorageDB.Dispose()
            End If
        End Try
    End Function
    ''' <summary>
    ''' The caller's SQL runs unchanged. Any exception is shown as a message and not passed on, so
    ''' the caller cannot tell whether the statement ran.
    ''' </summary>
    Public Sub update(ByVal sql As String)
        Try
            Dim StorageDB As DBOPA = New DBOPA
            StorageDB.Update(sql)
            StorageDB.close()
            StorageDB.Dispose()
        Catch er As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
    ''' <summary>
    ''' An empty id inserts a new row, and any other id updates the row with that id. Amount, Weight
    ''' and Vol go into the plan columns (AmountPlan, WeightPlan, VolPlan), and every value is
    ''' written as a quoted text literal.
    ''' </summary>
    Public Sub save(ByVal id As String, ByVal CheckNo As String, ByVal GoodsName As String, ByVal Type As String, ByVal Amount As String, ByVal Weight As String, ByVal Vol As String, ByVal memo As String)
        Dim StorageDB As DBOPA = Nothing
        Try
            StorageDB = New DBOPA
            Dim sql As String
            ' With VB string comparison, an id of Nothing also equals "", so Nothing takes the
            ' insert branch too.
            If id = "" Then
                sql = "insert into  [CheckGoodsInfo] ([CheckNo],[GoodsName],[Type],[AmountPlan],[WeightPlan],[VolPlan],[memo]) values ( '" + SqlText(CheckNo) + "','" + SqlText(GoodsName) + "','" + SqlText(Type) + "','" + SqlText(Amount) + "','" + SqlText(Weight) + "','" + SqlText(Vol) + "','" + SqlText(memo) + "')"
            Else
                sql = "update  [CheckGoodsInfo] set [CheckNo]='" + SqlText(CheckNo) + "', [GoodsName] ='" + SqlText(GoodsName) + "',[Type]='" + SqlText(Type) + "',[AmountPlan]='" + SqlText(Amount) + "', [WeightPlan] ='" + SqlText(Weight) + "',[VolPlan]='" + SqlText(Vol) + "',[memo]='" + SqlText(memo) + "' where  id ='" + SqlText(id) + "'"
            End If
            StorageDB.Update(sql)
        Catch er As Exception
            MsgBox("网络连接出错")
            ' The exception is rethrown after the message, so the caller still sees the failure
            ' with its original stack trace.
            Throw
        Finally
            If StorageDB IsNot Nothing Then
                StorageDB.close()
                StorageDB.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' save1 only inserts. It writes Amount, Weight and Vol into [Amount], [Weight] and [Vol], not
    ''' the plan columns that save uses.
    ''' </summary>
    Public Sub save1(ByVal CheckNo As String, ByVal GoodsName As String, ByVal Type As String, ByVal Amount As String, ByVal Weight As String, ByVal Vol As String, ByVal memo As String)
        Try
            Dim StorageDB As DBOPA = New DBOPA
            Dim sql As String
            sql = "insert into  [CheckGoodsInfo] ([CheckNo],[GoodsName],[Type],[Amount],[Weight],[Vol],[memo]) values ( '" + SqlText(CheckNo) + "','" + SqlText(GoodsName) + "','" + SqlText(Type) + "','" + SqlText(Amount) + "','" + SqlText(Weight) + "','" + SqlText(Vol) + "','" + SqlText(memo) + "')"
            StorageDB.Update(sql)
            StorageDB.close()
            StorageDB.Dispose()
        Catch er As Exception
            MsgBox("网络连接出错")
            Throw
        End Try
    End Sub

End Class

Public Class CheckBaseInfoDB
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Here there is no Catch, so a failing search reaches the caller while Finally still closes
    ''' the connection. The DBOPA is created before the Try, so if its constructor throws, Finally
    ''' does not run.
    ''' </summary>
    Public Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Dim sqlstr As String = "select " + viewstr + " from [ViewCheckBaseInfo] where Isdel=0 " + selectstr + "" + orderstr
        Dim StorageDB As DBOPA = New DBOPA
        Try
            Dim dtStorage As DataTable = StorageDB.search(sqlstr).Tables(0)
            Return dtStorage
        Finally
            StorageDB.close()
            StorageDB.Dispose()
        End Try
    End Function
    Public Sub save(ByVal id As String, ByVal CheckNo As String, ByVal CheckPerson As String, ByVal CheckDate As String, ByVal CheckWay As String, ByVal Customer As String, ByVal GoodsName As String, ByVal memo As String)
        Dim StorageDB As DBOPA = Nothing
        Try
            StorageDB = New DBOPA
            Dim sql As String
            ' As in the goods save, an empty or Nothing id means insert and any other value
            ' updates the row whose Id matches.
            If id = "" Then
                sql = "insert into  [CheckBaseInfo] ([CheckNo],[CheckPerson],[CheckDate],[CheckWay],[Customer],[GoodsName],[memo]) values ( '" + SqlText(CheckNo) + "','" + SqlText(CheckPerson) + "','" + SqlText(CheckDate) + "','" + SqlText(CheckWay) + "','" + SqlText(Customer) + "','" + SqlText(GoodsName) + "','" + SqlText(memo) + "')"
            Else
                sql = "update  [CheckBaseInfo] set [CheckNo]='" + SqlText(CheckNo) + "',[CheckPerson] ='" + SqlText(CheckPerson) + "',[CheckDate]='" + SqlText(CheckDate) + "',[CheckWay] ='" + SqlText(CheckWay) + "',[Customer]='" + SqlText(Customer) + "',[GoodsName]='" + SqlText(GoodsName) + "',[Memo]='" + SqlText(memo) + "' where  Id ='" + SqlText(id) + "'"
            End If
            StorageDB.Update(sql)
        Catch er As Exception
            MsgBox("网络连接出错")
            Throw
        Finally
            If StorageDB IsNot Nothing Then
                StorageDB.close()
                StorageDB.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' UpData sets CheckState on every row carrying the given CheckNo, so rows that share a CheckNo
    ''' all change. Errors are shown as a message and not rethrown.
    ''' </summary>
    Public Sub UpData(ByVal CheckNo As String, ByVal CheckState As String)
        Try
            Dim sql As String = "update  [CheckBaseInfo] set [CheckState]='" + SqlText(CheckState) + "' where  CheckNo ='" + SqlText(CheckNo) + "'"
            Dim StorageDB As New DBOPA
            StorageDB.Update(sql)
            StorageDB.close()
            StorageDB.Dispose()
        Catch er As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
End Class


Public Class AdminCodeDB

    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' GetCode increments the counter for CodeType and returns the new value as a string. For
    ''' example, a stored Code of 5 becomes 6 and "6" is returned.
    ''' </summary>
    Public Function GetCode(ByVal CodeType As String) As String
        Dim StorageDB As DBOPA = New DBOPA
        Try
            ' The increment runs before the read, so the value returned is the one just written
            ' and not the previous one.
            StorageDB.Update("update [Admincode] set [Code]=[Code]+1 where [CodeType]='" + SqlText(CodeType) + "'")
            ' If no row matches CodeType, the update changes nothing and Rows(0) throws. That
            ' exception reaches the caller because this method has no Catch.
            Dim str1 As String = CStr(StorageDB.search("select [Code] from [Admincode] where [CodeType]='" + SqlText(CodeType) + "'").Tables(0).Rows(0).Item(0))
            Return str1
        Finally
            StorageDB.close()
            StorageDB.Dispose()
        End Try
    End Function

End Class
