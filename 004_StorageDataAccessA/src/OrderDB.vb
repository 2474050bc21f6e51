Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography


Public Class OrderDB
    ''' <summary>
    ''' Doubles single quotes for use inside a quoted literal; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Parses value as a whole Long under invariant culture and writes it back, so only integer
    ''' text reaches the unquoted Id slot; " 42 " becomes "42", while "4a" or an out-of-range value
    ''' throws.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As String) As String
        Return Long.Parse(value, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' An empty id inserts a new StorageOrder row with Person as InputPerson; any other id updates
    ''' that row by numeric Id and stores Person as AmendPerson instead. Every field,
    ''' numeric-looking or not, is written as a quoted text literal.
    ''' </summary>
    Sub save(ByVal id As String, ByVal Tag As String, ByVal OrderNo As String, ByVal BillNo As String, ByVal CompanyCode As String, ByVal CompanyName As String, _
             ByVal InputDate As String, ByVal GoodsValue As String, ByVal Amount As String, ByVal Vol As String, ByVal weight As String, ByVal RArriveDate As String, _
             ByVal InvalidationDate As String, ByVal FeeWay As String, ByVal Memo As String, ByVal SalePerson As String, ByVal Person As String)

        Dim vDBOP As DBOP.DBOPA = Nothing
        Try
            vDBOP = New DBOP.DBOPA

            Dim usid As String
            ' A Nothing id throws here, which the Catch reports and rethrows.
            If id.Length = 0 Then
                usid = "insert into  [StorageOrder] ([Tag], [OrderNo], [BillNo], [CompanyCode], [CompanyName],  [InputDate], [GoodsValue],[Amount],[Vol],[weight],[RArriveDate],[InvalidationDate],[FeeWay],[Memo],[SalePerson],[InputPerson]) values ( '" & SqlText(Tag) & "','" _
                        & SqlText(OrderNo) & "','" & SqlText(BillNo) & "','" & SqlText(CompanyCode) & "','" & SqlText(CompanyName) & "','" & SqlText(InputDate) & "','" & SqlText(GoodsValue) & "','" & SqlText(Amount) & "','" & SqlText(Vol) & "','" & SqlText(weight) & "','" & SqlText(RArriveDate) & "','" & SqlText(InvalidationDate) & "','" & SqlText(FeeWay) & "','" & SqlText(Memo) & "','" & SqlText(SalePerson) & "','" & SqlText(Person) & "')"
            Else
                usid = "update  [StorageOrder] set [Tag]='" & SqlText(Tag) & "', [OrderNo] ='" & SqlText(OrderNo) & "',[BillNo]='" & SqlText(BillNo) & "',[CompanyCode]='" & SqlText(CompanyCode) & "',[CompanyName]='" & SqlText(CompanyName) & "',[InputDate]='" & SqlText(InputDate) & "',[GoodsValue]='" & SqlText(GoodsValue) & "',[Amount]='" & SqlText(Amount) & "',[Vol]='" & SqlText(Vol) _
                & "',[weight]='" & SqlText(weight) & "',[RArriveDate]='" & SqlText(RArriveDate) & "',[InvalidationDate]='" & SqlText(InvalidationDate) & "',[FeeWay]='" & SqlText(FeeWay) & "',[Memo]='" & SqlText(Memo) & "',[SalePerson]='" & SqlText(SalePerson) & "',[AmendPerson]='" & SqlText(Person) & "' where  Id =" & SqlNumber(id) & ""
            End If
            vDBOP.Update(usid)
        Catch ex As Exception
            MsgBox("网络连接出错")
            ' Rethrown after the message so callers can tell the save failed; Finally still closes
            ' the connection.
            Throw
        Finally
            If vDBOP IsNot Nothing Then
                vDBOP.close()
                vDBOP.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' The condition is appended after "Isdel = 0" with no separating space, so selectstr must
    ''' start with one. For example, viewstr "*", selectstr " and Tag='1'" and orderstr " order by
    ''' Id" yield "select * from ViewOrder where Isdel = 0 and Tag='1' order by Id". Returns Nothing
    ''' after the message on failure.
    ''' </summary>
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from ViewOrder where Isdel = 0" & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    ''' <summary>
    ''' Builds the same query against ViewOrder as Infoview, with the same leading-space rule for
    ''' selectstr.
    ''' </summary>
    Function Dateview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from ViewOrder where Isdel = 0" & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Dateview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    ''' <summary>
    ''' Has no Catch, so errors reach the caller, while Finally still closes the connection.
    ''' </summary>
    Function GoodsInfoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Dim vCmdStr As String = "select " & viewstr & " from ViewGoods where Isdel=0  " & selectstr & "" & orderstr
        Dim vDBOP As New DBOP.DBOPA
        Try
            GoodsInfoview = vDBOP.search(vCmdStr).Tables(0)
        Finally
            vDBOP.close()
            vDBOP.Dispose()
        End Try
    End Function
    Function FeeInfoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from ViewFee where Isdel=0 " & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            FeeInfoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function

    ''' <summary>
    ''' Increments the OrderNo counter, then reads it back through the same connection and offsets
    ''' it; for example, a stored 41 becomes 42 and the result is "30000042".
    ''' </summary>
    Function add() As String
        Try
            Dim vCmdStr As String
            vCmdStr = "update [AdminCode] set [Code] =[Code]+1 where [CodeType] ='OrderNo'"
            Dim vDBOP As New DBOP.DBOPA
            vDBOP.Update(vCmdStr)

            vCmdStr = "select [Code] from [AdminCode] where [CodeType] = 'OrderNo'"

            ' Rows(0) throws if no OrderNo counter row exists, and that is reported and rethrown
            ' like any other failure. The Object cell plus the integer is added late-bound, and
            ' the sum is converted to String.
            add = vDBOP.search(vCmdStr).Tables(0).Rows(0)(0) + 30000000
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Changes Tag on every non-deleted order with the given OrderNo, not on a single row by Id;
    ''' failures only show the message.
    ''' </summary>
    Sub updateState(ByVal Tag As String, ByVal OrderNo As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            Dim usid As String
            usid = "update  [StorageOrder] set [Tag]='" & SqlText(Tag) & "' where  isdel=0 and [OrderNo] ='" & SqlText(OrderNo) & "'"
            vDBOP.Update(usid)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the caller's complete query unchanged and returns Nothing on failure.
    ''' </summary>
    Function GoodsStat(ByVal sql As String) As DataTable
        Try
            Dim vDBOP As New DBOP.DBOPA
            GoodsStat = vDBOP.search(sql).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
End Class
