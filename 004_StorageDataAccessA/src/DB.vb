Imports System.Data.SqlClient

''' <summary>
''' Quote doubles every single quote so that a value can sit inside a '...' SQL string literal. For
''' example, O'Brien becomes O''Brien. Each save, DeleteGoods and Delete method below runs its
''' caller values through Quote before joining them into the statement text.
''' </summary>
Friend Module SqlText
    '单引号转义
    Function Quote(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
End Module

''' <summary>
''' GoodsTypeDB works on the GoodsType table. save either inserts or updates one row depending on
''' id. Infoview returns only the rows whose Isdel is 0. DTGoodsTypeInfo returns everything in
''' ViewGoodsType.
''' </summary>
Public Class GoodsTypeDB
    '商品类型库===============================================================================
    Sub save(ByVal id As String, ByVal TypeNo As String, ByVal typename1 As String, ByVal typename2 As String, ByVal IsProduceDate As String, ByVal LimitsNum As String, ByVal state As String)
        Try
            Dim dbopa As DBOP.DBOPA
            Dim str As String
            Dim sqlh As SqlCommand

            ' Each method opens its own DBOP.DBOPA, runs one statement and then releases it, so no
            ' connection is shared between calls.
            dbopa = New DBOP.DBOPA()
            ' An empty id means a new record. The code reads id.Length, so passing Nothing raises
            ' an exception here; the Catch then reports it and rethrows it.
            If id.Length = 0 Then
                ' Id is left out of the column list, so the new row's Id comes from the database
                ' side. Every value, including IsProduceDate and LimitsNum, is sent as a quoted
                ' string literal, and SQL Server converts it to the column type.
                str = "insert into  [GoodsType] ([TypeNo], [TypeName1],[TypeName2],[IsProduceDate], [LimitsNum],[state]) values ( '" _
                & Quote(TypeNo) & "','" & Quote(typename1) & "','" & Quote(typename2) & "','" & Quote(IsProduceDate) & "','" & Quote(LimitsNum) & "','" & Quote(state) & "')"

            Else

                ' Overwrites every listed column of the row whose Id matches. If no row matches,
                ' the statement changes nothing and no error is raised here.
                str = "update [GoodsType] set [TypeNo]='" & Quote(TypeNo) _
                & "', [TypeName1] ='" & Quote(typename1) & "', [TypeName2] ='" & Quote(typename2) & "',[IsProduceDate] ='" & Quote(IsProduceDate) & "', [LimitsNum] ='" & Quote(LimitsNum) & "', [state] ='" & Quote(state) _
                & "' where  Id ='" & Quote(id) & "'"
            End If
            ' close and Dispose are reached only when Update returns normally. An exception from
            ' Update jumps straight to the Catch.
            dbopa.Update(str)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            ' After the message box, Throw rethrows the same exception, so the caller still sees
            ' the failure.
            Throw
        End Try


    End Sub
    '============================================================================
    '列出信息
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        ' The text is built as "select " + viewstr + " from GoodsType where Isdel=0 " + selectstr
        ' + orderstr. This means selectstr must start with AND (or be empty), and orderstr needs
        ' its own leading space. For example, "TypeNo", "and state='1'" and " order by TypeNo"
        ' give "select TypeNo from GoodsType where Isdel=0 and state='1' order by TypeNo". These
        ' three pieces are not passed through Quote.
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            str = "select " & viewstr & " from GoodsType where Isdel=0 " _
            & selectstr & "" & orderstr

            dbopa = New DBOP.DBOPA()
            ' search returns a DataSet, and only its first table is handed back to the caller.
            Infoview = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try
    End Function
    '搜索
    Public Function DTGoodsTypeInfo()

        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            ' No Isdel filter is added here, so the rows returned depend only on how ViewGoodsType
            ' is defined.
            str = "select * from ViewGoodsType"

            dbopa = New DBOP.DBOPA()
            DTGoodsTypeInfo = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try


    End Function

End Class


''' <summary>
''' GoodsDB works on the Goods table. save inserts or updates one row, and save1 always inserts a
''' fully populated row. Delete and DeleteGoods soft-delete rows by setting Isdel=1, which Infoview
''' then filters out through ViewGoods. load runs any statement it is given.
''' </summary>
Public Class GoodsDB


    '商品库===============================================================================
    Sub save(ByVal ID As String, ByVal BillNo As String, ByVal OrderNo As String, ByVal GoodsState As String, ByVal Color As String, ByVal GoodsNo As String, ByVal GoodsName As String, ByVal Packaging As String, ByVal Type As String, ByVal Mode As String, ByVal Amount As String, ByVal Units As String, ByVal Weight As String, ByVal vol As String, ByVal ShelfLife As String, ByVal ProducePlace As String, ByVal ProduceDate As String, ByVal Length As String, ByVal Width As String, ByVal Height As String, ByVal GoodsType1 As String, ByVal GoodsType2 As String, ByVal person As String, ByVal hdate As String)
        Try
            
            Dim dbopa As DBOP.DBOPA
            Dim str As String
            Dim sqlh As SqlCommand

            dbopa = New DBOP.DBOPA()
            ' In VB, comparing Nothing = "" gives True, so a Nothing ID also takes the insert path
            ' here. In GoodsTypeDB, by contrast, a Nothing id throws.
            If ID = "" Then
                ' On insert, person and hdate are stored as InptPerson and InptDate, which record
                ' who entered the row and when.
                str = "insert into  [Goods] ([BillNo],[OrderNo],[GoodsState],[Color], [GoodsNo],[GoodsName], [Packaging],[Type],[Mode],[Amount],[Units],[Weight],[vol], [ShelfLife],[ProducePlace],[ProduceDate],[Length], [Width],[Height],[GoodsType1], [GoodsType2],[InptPerson],[InptDate]) values ( '" _
                & Quote(BillNo) & "','" & Quote(OrderNo) & "','" & Quote(GoodsState) & "','" & Quote(Color) & "','" & Quote(GoodsNo) & "','" & Quote(GoodsName) & "','" & Quote(Packaging) & "','" & Quote(Type) & "','" & Quote(Mode) & "','" & Quote(Amount) & "','" & Quote(Units) & "','" & Quote(Weight) & "','" & Quote(vol) & "','" & Quote(ShelfLife) & "','" & Quote(ProducePlace) & "','" & Quote(ProduceDate) & "','" & Quote(Length) & "','" & Quote(Width) & "','" & Quote(Height) & "','" & Quote(GoodsType1) & "','" & Quote(GoodsType2) & "','" & Quote(person) & "','" & Quote(hdate) & "')"

            Else
                ' On update, the same person and hdate parameters go into AmendPerson and
                ' AmendDate. InptPerson and InptDate keep the values written at insert.
                str = "update  [Goods] set [BillNo]='" & Quote(BillNo) _
                & "', [OrderNo]='" & Quote(OrderNo) & "', [GoodsState] ='" & Quote(GoodsState) & "',[Color]='" & Quote(Color) & "',[GoodsNo]='" & Quote(GoodsNo) & "',[GoodsName]='" & Quote(GoodsName) & "',[Packaging]='" & Quote(Packaging) & "',[Type]='" & Quote(Type) & "',[Mode]='" & Quote(Mode) & "',[Amount]='" & Quote(Amount) & "',[Units]='" & Quote(Units) & "', [Weight] ='" & Quote(Weight) & "',[vol] ='" & Quote(vol) & "',[ShelfLife]='" & Quote(ShelfLife) & "',[ProducePlace]='" & Quote(ProducePlace) & "',[ProduceDate]='" & Quote(ProduceDate) & "',[Length]='" & Quote(Length) & "',[Width]='" & Quote(Width) & "',[Height]='" & Quote(Height) & "',[GoodsType1]='" & Quote(GoodsType1) & "',[GoodsType2]='" & Quote(GoodsType2) & "',[AmendPerson]='" & Quote(person) & "', [AmendDate] ='" & Quote(hdate) _
                & "' where  Id ='" & Quote(ID) & "'"
            End If
            dbopa.Update(str)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try


    End Sub
    '============================================================================
    '列出信息
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            ' The query reads ViewGoods rather than the Goods table, so that view must expose an
            ' Isdel column for the filter to work. selectstr and orderstr are appended exactly as
            ' in the other Infoview methods.
            str = "select " & viewstr & " from ViewGoods where Isdel = 0 " _
            & selectstr & "" & orderstr

            dbopa = New DBOP.DBOPA()
            Infoview = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            ' This Catch shows the actual error text from Err.Description instead of the fixed
            ' network message the other methods use.
            MsgBox(Err.Description)
            Throw
        End Try
    End Function
    '============================================================================
    '执行
    Sub load(ByVal sql As String)

        Try
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand

            dbopa = New DBOP.DBOPA()
            dbopa.Update(sql)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            ' There is no Throw here, so after the message box the caller continues as though the
            ' statement had succeeded.
            MsgBox("网络连接出错")
        End Try


    End Sub
    ''' <summary>
    ''' This is a soft delete. Every Goods row with this OrderNo gets Isdel=1, so the rows stay in
    ''' the table but Infoview stops returning them.
    ''' </summary>
    Sub DeleteGoods(ByVal OrderNo As String)
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            dbopa = New DBOP.DBOPA()
            dbopa.Update("update Goods Set  Isdel=1 where  OrderNo ='" & Quote(OrderNo) & "'")
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            ' Like load, a failure here is only shown in a message box and is not passed back to
            ' the caller.
            MsgBox("网络连接出错")
        End Try
    End Sub
    ''' <summary>
    ''' This is also a soft delete, but of a single Goods row chosen by Id, leaving the other rows
    ''' of the same order untouched.
    ''' </summary>
    Sub Delete(ByVal id As String)

        Try
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            dbopa = New DBOP.DBOPA()
            dbopa.Update("update Goods Set  Isdel=1 where  Id ='" & Quote(id) & "'")
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try


    End Sub
    ''' <summary>
    ''' save1 never updates; it always inserts a new Goods row. The column list and the values list
    ''' are built in the same order as the parameters appear, so each value lands in the column at
    ''' the same position.
    ''' </summary>
    Sub save1(ByVal GoodsState As String, ByVal OrderNo As String, ByVal BillNo As String, ByVal StorageNo As String, ByVal StorageName As String, ByVal DepotNo As String, ByVal GoodsNo As String, ByVal GoodsName As String, ByVal GoodsType1 As String, ByVal GoodsType2 As String, ByVal Packaging As String, ByVal Amount As String, ByVal Weight As String, ByVal vol As String, ByVal Units As String, ByVal Type As String, ByVal Color As String, ByVal Mode As String, ByVal ProducePlace As String, ByVal ProduceDate As String, ByVal ShelfLife As String, ByVal Length As String, ByVal Width As String, ByVal Height As String, ByVal InptPerson As String, ByVal InptDate As String, ByVal AmendPerson As String, ByVal AmendDate As String, ByVal SortFlag As String, ByVal SortDate As String, ByVal SortPerson As String, ByVal SortNo As String, ByVal InCheckFlag As String, ByVal InCheckDate As String, ByVal InCheckPerson As String, ByVal InCheckNo As String, ByVal InCheckMemo As String, ByVal AttemperFlag As String, ByVal AttemperDate As String, ByVal AttemperPerson As String, ByVal AttemperNo As String, ByVal InFlag As String, ByVal InDate As String, ByVal InPerson As String, ByVal InNo As String, ByVal InDifFlag As String, ByVal CheckFlag As String, ByVal CheckDate As String, ByVal CheckPerson As String, ByVal CheckNo As String, ByVal MoveFlag As String, ByVal MoveDate As String, ByVal MovePerson As String, ByVal MoveNo As String, ByVal OutCheckFlag As String, ByVal OutCheckDate As String, ByVal OutCheckPerson As String, ByVal OutCheckNo As String, ByVal OutCheckMemo As String, ByVal OutFlag As String, ByVal OutDate As String, ByVal OutPerson As String, ByVal OutNo As String, ByVal OutDifFlag As String)
        Try
           
            Dim dbopa As DBOP.DBOPA
            Dim str As String
            Dim sqlh As SqlCommand
            dbopa = New DBOP.DBOPA()
            ' The column list is split across several concatenations. A column added or removed
            ' here must be added or removed at the same position in the values part starting
            ' below, or values will shift into the wrong columns.
            str = "insert into  [Goods] ([GoodsState],[OrderNo],[BillNo],[StorageNo],[StorageName],[DepotNo], [GoodsNo],[GoodsName], [GoodsType1],[GoodsType2],[Packaging],"
            str = str & "[Amount],[Units],[Weight],[vol],[Type],[Color],[Mode],[ProducePlace],[ProduceDate],[ShelfLife],[Length], [Width],[Height],[InptPerson], "
            str = str & "[InptDate],[AmendPerson],[AmendDate],[SortFlag], [SortDate],[SortPerson],[SortNo],[InCheckFlag], [InCheckDate],[InCheckPerson],"
            str = str & "[InCheckNo],[InCheckMemo],[AttemperFlag], [AttemperDate],[AttemperPerson],[AttemperNo],[InFlag],[InDate], [InPerson],[InNo],"
            str = str & "[InDifFlag],[CheckFlag],[CheckDate],[CheckPerson],[CheckNo],[MoveFlag],[MoveDate],[MovePerson],[MoveNo],[OutCheckFlag],"
            str = str & "[OutCheckDate],[OutCheckPerson],[OutCheckNo],[OutCheckMemo],[OutFlag],[OutDate],[OutPerson],[OutNo],[OutDifFlag]) "

            ' The values follow the exact column order above, starting with GoodsState, OrderNo
            ' and BillNo, and ending with OutDifFlag on the last line. Each value is quoted the
            ' same way.
            str = str & "values ( '" & Quote(GoodsState) & "','" & Quote(OrderNo) & "','" & Quote(BillNo) & "','" & Quote(StorageNo) & "','" & Quote(StorageName) & "','" & Quote(DepotNo) & "','" & Quote(GoodsNo) & "',"
            str = str & "'" & Quote(GoodsName) & "','" & Quote(GoodsType1) & "','" & Quote(GoodsType2) & "','" & Quote(Packaging) & "','" & Quote(Amount) & "','" & Quote(Units) & "','" & Quote(Weight) & "','" & Quote(vol) & "',"
            str = str & "'" & Quote(Type) & "','" & Quote(Color) & "','" & Quote(Mode) & "','" & Quote(ProducePlace) & "','" & Quote(ProduceDate) & "','" & Quote(ShelfLife) & "','" & Quote(Length) & "',"
            str = str & "'" & Quote(Width) & "','" & Quote(Height) & "','" & Quote(InptPerson) & "','" & Quote(InptDate) & "','" & Quote(AmendPerson) & "','" & Quote(AmendDate) & "','" & Quote(SortFlag) & "',"
            str = str & "'" & Quote(SortDate) & "','" & Quote(SortPerson) & "','" & Quote(SortNo) & "','" & Quote(InCheckFlag) & "','" & Quote(InCheckDate) & "','" & Quote(InCheckPerson) & "',"
            str = str & "'" & Quote(InCheckNo) & "','" & Quote(InCheckMemo) & "','" & Quote(AttemperFlag) & "','" & Quote(AttemperDate) & "','" & Quote(AttemperPerson) & "','" & Quote(AttemperNo) & "',"
            str = str & "'" & Quote(InFlag) & "','" & Quote(InDate) & "','" & Quote(InPerson) & "','" & Quote(InNo) & "','" & Quote(InDifFlag) & "','" & Quote(CheckFlag) & "',"
            str = str & "'" & Quote(CheckDate) & "','" & Quote(CheckPerson) & "','" & Quote(CheckNo) & "','" & Quote(MoveFlag) & "','" & Quote(MoveDate) & "','" & Quote(MovePerson) & "','" & Quote(MoveNo) & "',"
            str = str & "'" & Quote(OutCheckFlag) & "','" & Quote(OutCheckDate) & "','" & Quote(OutCheckPerson) & "','" & Quote(OutCheckNo) & "','" & Quote(OutCheckMemo) & "','" & Quote(OutFlag) & "',"
            str = str & "'" & Quote(OutDate) & "','" & Quote(OutPerson) & "','" & Quote(OutNo) & "','" & Quote(OutDifFlag) & "')"
            dbopa.Update(str)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            ' This rethrows after the message, just as save does, so a failed insert reaches the
            ' caller.
            Throw
        End Try


    End Sub

End Class
''' <summary>
''' FeeTypeDB works on the FeeType table with the same save, Infoview and view-read pattern as
''' GoodsTypeDB.
''' </summary>
Public Class FeeTypeDB
    '费用类型库库===============================================================================
    Sub save(ByVal id As String, ByVal FeeType As String, ByVal state As String, ByVal Memo As String)
        Try
            Dim dbopa As DBOP.DBOPA
            Dim str As String
            Dim sqlh As SqlCommand

            dbopa = New DBOP.DBOPA()
            ' An empty string or Nothing both count as a new record, because VB treats Nothing =
            ' "" as True.
            If id = "" Then
                str = "insert into  [FeeType] ([FeeType], [State],[Memo]) values ( '" _
                & Quote(FeeType) & "','" & Quote(state) & "','" & Quote(Memo) & "')"

            Else
                ' Only FeeType, State and Memo are rewritten, on the row matching Id.
                str = "update  [FeeType] set [FeeType]='" & Quote(FeeType) _
                & "', [State] ='" & Quote(state) & "', [Memo] ='" & Quote(Memo) _
                & "' where  Id ='" & Quote(id) & "'"
            End If
            dbopa.Update(str)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try


    End Sub
    '============================================================================
    '列出信息
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            str = "select " & viewstr & " from FeeType where Isdel=0 " _
            & selectstr & "" & orderstr

            dbopa = New DBOP.DBOPA()
            Infoview = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            ' With no Throw, a failure leaves the function's return value unassigned, so the
            ' caller gets Nothing instead of a DataTable.
            MsgBox("网络连接出错")
        End Try
    End Function
    '搜索
    Public Function DTFeeTypeInfo() As DataTable

        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            str = "select * from ViewFeeType"

            dbopa = New DBOP.DBOPA()
            DTFeeTypeInfo = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            ' As in Infoview above, a failed read returns Nothing after the message box.
            MsgBox("网络连接出错")
        End Try


    End Function

End Class
''' <summary>
''' FeeDB works on the Fee table for saving records and on the Viewfee view for listing them.
''' </summary>
Public Class FeeDB
    '费用录入库库===============================================================================
    Sub save(ByVal id As String, ByVal AccountNo As String, ByVal billno As String, ByVal FeeType As String, ByVal FeeObject As String, ByVal credit As String, ByVal debit As String, ByVal memo As String, ByVal person As String, ByVal Hdate As String)
        ' save has no Try block, so any database error goes straight to the caller with no message
        ' box. DBOPA is not closed in that case either, because close and Dispose are never
        ' reached.
        Dim dbopa As DBOP.DBOPA
        Dim str As String
        Dim sqlh As SqlCommand

        dbopa = New DBOP.DBOPA()
        If id = "" Then
            ' A new Fee row always gets the fixed Tag literal '新录入' along with InptPerson and
            ' InptDate. The update branch below never changes Tag.
            str = "insert into  [Fee] ([Tag],[AccountNo], [BillNo], [FeeType],[FeeObject], [Credit], [Debit],[Memo],[InptPerson],[InptDate]) values ( '新录入','" _
            & Quote(AccountNo) & "','" & Quote(billno) & "','" & Quote(FeeType) & "','" & Quote(FeeObject) & "','" & Quote(credit) & "','" & Quote(debit) & "','" & Quote(memo) & "','" & Quote(person) & "','" & Quote(Hdate) & "')"
        Else

            ' The update writes person and Hdate into AmendPerson and AmendDate, matching the
            ' GoodsDB convention.
            str = "update  [Fee] set [AccountNo]='" & Quote(AccountNo) _
            & "', [BillNo] ='" & Quote(billno) & "', [FeeType]='" & Quote(FeeType) & "',[FeeObject]='" & Quote(FeeObject) & "', [Credit] ='" & Quote(credit) & "', [Debit] ='" & Quote(debit) & "', [Memo] ='" & Quote(memo) & "', [AmendPerson] ='" & Quote(person) & "', [AmendDate] ='" & Quote(Hdate) _
            & "' where  Id ='" & Quote(id) & "'"
        End If
        dbopa.Update(str)
        dbopa.close()
        dbopa.Dispose()

    End Sub
    '============================================================================
    '列出信息
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            ' The filter reads Viewfee, so Isdel must be a column of that view.
            str = "select " & viewstr & " from Viewfee where Isdel=0 " _
            & selectstr & "" & orderstr

            dbopa = New DBOP.DBOPA()
            Infoview = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            ' The error is only shown in a message box, and Nothing is returned to the caller.
            MsgBox("网络连接出错")
        End Try
    End Function
End Class

''' <summary>
''' DepotInfoDB only reads data. DTStorageInfo returns ViewStorage in full, while Infoview reads the
''' Storage table with the Isdel filter.
''' </summary>
Public Class DepotInfoDB
    '搜索
    Public Function DTStorageInfo()

        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            str = "select * from ViewStorage"

            dbopa = New DBOP.DBOPA()
            DTStorageInfo = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try


    End Function
    '============================================================================
    '列出信息
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            ' Storage is written in brackets, and the caller's selectstr and orderstr follow
            ' "Isdel=0 " unchanged.
            str = "select " & viewstr & " from [Storage] where Isdel=0 " _
            & selectstr & "" & orderstr

            dbopa = New DBOP.DBOPA()
            Infoview = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
End Class
''' <summary>
''' CustomerDB works on the Customer table. save inserts or updates a customer row, DTCustomerInfo
''' and Infoview read customers, and add produces the next customer number from the AdminCode
''' counter.
''' </summary>
Public Class CustomerDB
    '客户库===============================================================================
    Sub save(ByVal id As String, ByVal CompanyCode As String, ByVal CompanyName As String, ByVal RateW As String, ByVal RateV As String, ByVal RateT As String, ByVal RateDay As String, ByVal Person As String, ByVal Tel As String, ByVal mobile As String, ByVal Address As String, ByVal Memo As String, ByVal state As String)
        Try
            Dim dbopa As DBOP.DBOPA
            Dim str As String
            Dim sqlh As SqlCommand

            dbopa = New DBOP.DBOPA()
            ' The Length test means a Nothing id throws here, and the exception is then reported
            ' and rethrown.
            If id.Length = 0 Then
                ' The rate fields RateW, RateV, RateT and RateDay are stored as quoted strings,
                ' just like the contact fields.
                str = "insert into  [Customer] ([CompanyCode], [CompanyName],[RateW], [RateV], [RateT],[RateDay],  [Person], [Tel], [Mobile], [Address], [Memo],[State]) values ( '" _
                & Quote(CompanyCode) & "','" & Quote(CompanyName) & "','" & Quote(RateW) & "','" & Quote(RateV) & "','" & Quote(RateT) & "','" & Quote(RateDay) & "','" & Quote(Person) & "','" & Quote(Tel) & "','" & Quote(mobile) & "','" & Quote(Address) & "','" & Quote(Memo) & "','" & Quote(state) & "')"

            Else

                ' Every customer column, including State, is overwritten for the matching Id.
                str = "update  [Customer] set [CompanyCode]='" & Quote(CompanyCode) _
                & "', [CompanyName] ='" & Quote(CompanyName) & "',[RateW]='" & Quote(RateW) & "',[RateV]='" & Quote(RateV) & "',[RateT]='" & Quote(RateT) & "',[RateDay]='" & Quote(RateDay) & "',[Person]='" & Quote(Person) & "',[Tel]='" & Quote(Tel) & "',[Mobile]='" & Quote(mobile) & "',[Address]='" & Quote(Address) & "',[Memo]='" & Quote(Memo) & "',[State]='" & Quote(state) _
                & "' where  Id ='" & Quote(id) & "'"
            End If
            dbopa.Update(str)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try


    End Sub
    '搜索
    Public Function DTCustomerInfo() As DataTable

        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            ' The whole viewcustomer view is read with no filter added here.
            str = "select * from viewcustomer"

            dbopa = New DBOP.DBOPA()
            DTCustomerInfo = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try


    End Function
    '============================================================================
    '列出信息
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim str As String
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            str = "select " & viewstr & " from [Customer] where Isdel=0 " _
            & selectstr & "" & orderstr

            dbopa = New DBOP.DBOPA()
            Infoview = dbopa.search(str).Tables(0)
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    ' 获得ID号
    Public Function add() As String
        Dim str As String
        Try
            Dim dbopa As DBOP.DBOPA
            Dim sqlh As SqlCommand
            ' The increment must happen before the select so that the value read back is the new
            ' one. Two calls to add therefore never read the same Code one after the other.
            str = "update [AdminCode] set [Code] =[Code]+1 where [CodeType] ='customer'"
            dbopa = New DBOP.DBOPA()
            dbopa.Update(str)
            str = "select [Code] from [AdminCode] where [CodeType] = 'customer'"

            ' Rows(0) requires an AdminCode row with CodeType 'customer'. If none exists, this
            ' raises an exception, which the Catch reports and rethrows. The numeric sum is
            ' converted to the String return type.
            add = dbopa.search(str).Tables(0).Rows(0).Item(0) + 100
            dbopa.close()
            dbopa.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            ' Rethrowing here means a caller never receives an empty or stale number after a
            ' failure.
            Throw
        End Try


    End Function

End Class
