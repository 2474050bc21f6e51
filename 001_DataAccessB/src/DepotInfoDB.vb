''' <summary>
''' Data-access class for depots, areas and salvers that builds SQL text by string concatenation and
''' runs it through one DBOPA instance held in a field. Text values are wrapped in quotes after Esc
''' doubles their apostrophes, and ids and coordinates pass through Num so that only a parsed
''' decimal reaches the statement. Most readers add a caller-supplied filter fragment to a fixed
''' WHERE clause. Most methods close and dispose that shared instance right after their single
''' search or Update call. SaveInfo and SaveArea return without doing so.
''' </summary>
Public Class DepotInfoDB
    Private dbop As New DBOPA
    ''' <summary>
    ''' Doubles each single quote so the value stays inside a quoted SQL literal, e.g. it's becomes
    ''' it''s.
    ''' </summary>
    Private Function Esc(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function
    ''' <summary>
    ''' Parses with invariant culture, so " 1,250.50 " becomes "1250.50" and a comma is never read
    ''' as a decimal point. Empty or non-numeric text throws before any SQL runs.
    ''' </summary>
    Private Function Num(ByVal s As String) As String
        Dim inv As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
        Return Decimal.Parse(s, System.Globalization.NumberStyles.Number, inv).ToString(inv)
    End Function
    ''' <summary>
    ''' selstr is appended unchanged after "isdel=0", so it must begin with a connector such as "
    ''' and ...". An empty string returns every undeleted area.
    ''' </summary>
    Public Function GetAreaInfo(ByVal selstr As String) As DataTable
        Dim dt As DataTable
        dt = dbop.search("select * from AreaInfo where isdel=0 " & selstr).Tables(0)
        dbop.close()
        dbop.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' The filter fragment comes before the ORDER BY, so it may hold only conditions and no sorting
    ''' of its own.
    ''' </summary>
    Public Function GetList(ByVal selstr As String) As DataTable
        Dim dt As DataTable
        dt = dbop.search("select * from DepotInfo where id<>0 and isdel=0 " & selstr & " order by id desc").Tables(0)
        dbop.close()
        dbop.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' Returns a table rather than a row, so callers must check that Rows.Count is not zero when no
    ''' undeleted depot has that id.
    ''' </summary>
    Public Function GetInfo(ByVal id As String) As DataTable
        Dim dt As DataTable
        dt = dbop.search("select * from DepotInfo where isdel=0 and id=" & Num(id) & "").Tables(0)
        dbop.close()
        dbop.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' Looks up by salver number, not id. The number is quoted as text.
    ''' </summary>
    Public Function GetSalverInfo(ByVal code As String) As DataTable
        Dim dt As DataTable
        dt = dbop.search("select * from SalverInfo where isdel=0 and SalverNo='" & Esc(code) & "'").Tables(0)
        dbop.close()
        dbop.Dispose()
        Return dt
    End Function
    Public Function GetSalver(ByVal selstr As String) As DataTable
        Dim dt As DataTable
        dt = dbop.search("select * from SalverInfo where id<>0 and isdel=0 " & selstr & " order by ID ").Tables(0)
        dbop.close()
        dbop.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' count(ID) always yields exactly one row, so Rows(0)(0) is present even when nothing matches
    ''' and then holds 0.
    ''' </summary>
    Public Function GetCount(ByVal selstr As String) As Integer
        Dim dt As DataTable
        Dim str As String
        Dim count As Integer
        str = "select count(ID) from SalverInfo where id<>0 and isdel=0 " & selstr & ""
        dt = dbop.search(str).Tables(0)
        count = CInt(dt.Rows(0)(0))
        dbop.close()
        dbop.Dispose()
        Return count
    End Function
    ''' <summary>
    ''' The aliases become the DataTable column names, so callers must read columns such as inperson
    ''' through their captions. Only Id and inflag keep their field names.
    ''' </summary>
    Public Function GetListIn(ByVal selstr As String) As DataTable
        Dim dt As DataTable
        Dim str As String
        str = "select Id, inflag ,inperson as 是否入库 ,OrderNo as 提单编号,GoodsNo +'/'+GoodsName as 货品,GoodsType1+'/'+GoodsType2 as 货品类型,"
        str = str & "Packaging as 包装方式,Amount as 件数,Weight as  重量,Vol as 体积,InDate as 入库时间 from Goods where id<>0 " & selstr & " order by id desc"
        dt = dbop.search(str).Tables(0)
        dbop.close()
        dbop.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' An empty id inserts a new depot and any other id updates that row. The update leaves DepotNo
    ''' unchanged, so a depot's code is fixed once created. Sizes and limits are written as quoted
    ''' strings, not as numbers.
    ''' </summary>
    Public Function SaveInfo(ByVal id As String, ByVal Code As String, ByVal Name As String, ByVal x As String, ByVal y As String, ByVal Len As String, ByVal Width As String, ByVal MaxLoadage As String, ByVal MaxVol As String, ByVal MaxNum As String, ByVal Area As String, ByVal Type As String, ByVal Memo As String) As Boolean
        Dim str As String
        If id.Length = 0 Then
            str = "insert into DepotInfo (DepotNo ,DepotName , X ,Y,Length,Width,MaxLoadage,MaxVol,MaxNum,Area,type,memo1) values ('" & Esc(Code) & "','" & Esc(Name) & "', '" & Esc(x) & "','" & Esc(y) & "','" & Esc(Len) & "','" & Esc(Width) & "','" & Esc(MaxLoadage) & "','" & Esc(MaxVol) & "','" & Esc(MaxNum) & "','" & Esc(Area) & "','" & Esc(Type) & "','" & Esc(Memo) & "')"
        Else
            str = "update DepotInfo set DepotName ='" & Esc(Name) & "',Length ='" & Esc(Len) & "',Width ='" & Esc(Width) & "',X ='" & Esc(x) & "',Y ='" & Esc(y) & "' ,MaxLoadage='" & Esc(MaxLoadage) & "',MaxVol='" & Esc(MaxVol) & "',area='" & Esc(Area) & "',maxnum='" & Esc(MaxNum) & "',type='" & Esc(Type) & "',memo1='" & Esc(Memo) & "' where id=" & Num(id) & ""
        End If
        ' The result is whatever dbop.Update reports.
        If dbop.Update(str) = True Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function SavePosition(ByVal id As String, ByVal x As String, ByVal y As String) As Boolean
        Dim str As String
        ' Values go in unquoted after Num, so non-numeric input throws here and is never sent to
        ' the database.
        str = "update DepotInfo set X =" & Num(x) & ",Y =" & Num(y) & " where id=" & Num(id) & ""
        Dim ok As Boolean = dbop.Update(str)
        dbop.close()
        dbop.Dispose()
        Return ok
    End Function
    Public Function SaveSize(ByVal id As String, ByVal x As String, ByVal y As String) As Boolean
        Dim str As String
        ' x maps to width and y maps to length. Callers passing (length, width) would swap them.
        str = "update DepotInfo set width =" & Num(x) & ",length =" & Num(y) & " where id=" & Num(id) & ""
        Dim ok As Boolean = dbop.Update(str)
        dbop.close()
        dbop.Dispose()
        Return ok
    End Function
    ''' <summary>
    ''' Same as SavePosition but against areaInfo.
    ''' </summary>
    Public Function SaveAreaPosition(ByVal id As String, ByVal x As String, ByVal y As String) As Boolean
        Dim str As String
        str = "update areaInfo set X =" & Num(x) & ",Y =" & Num(y) & " where id=" & Num(id) & ""
        Dim ok As Boolean = dbop.Update(str)
        dbop.close()
        dbop.Dispose()
        Return ok
    End Function
    Public Function SaveAreaSize(ByVal id As String, ByVal x As String, ByVal y As String) As Boolean
        Dim str As String
        str = "update areaInfo set width =" & Num(x) & ",length =" & Num(y) & " where id=" & Num(id) & ""
        Dim ok As Boolean = dbop.Update(str)
        dbop.close()
        dbop.Dispose()
        Return ok
    End Function
    ''' <summary>
    ''' Unlike SaveInfo, the update branch also rewrites SalverNo, so a salver's number can change
    ''' after creation.
    ''' </summary>
    Public Function SaveSalver(ByVal id As String, ByVal Code As String, ByVal Name As String, ByVal DepotNo As String, ByVal MaxLoadage As String, ByVal MaxVol As String) As String
        Dim str As String
        If id.Length = 0 Then
            str = "insert into SalverInfo (SalverNo ,SalverName , DepotNo,maxloadage,maxvol ) values ('" & Esc(Code) & "','" & Esc(Name) & "', '" & Esc(DepotNo) & "','" & Esc(MaxLoadage) & "','" & Esc(MaxVol) & "')"
        Else
            str = "update SalverInfo set SalverName ='" & Esc(Name) & "',SalverNo ='" & Esc(Code) & "',DepotNo ='" & Esc(DepotNo) & "',Maxloadage ='" & Esc(MaxLoadage) & "',MaxVol ='" & Esc(MaxVol) & "' where id=" & Num(id) & ""
        End If
        dbop.Update(str)
        dbop.close()
        dbop.Dispose()
    End Function
    ''' <summary>
    ''' Code is stored in areaNo, while the parameter named AreaNo is stored in column gb.
    ''' </summary>
    Public Function SaveArea(ByVal id As String, ByVal Code As String, ByVal Name As String, ByVal X As String, ByVal Y As String, ByVal Len As String, ByVal Width As String, ByVal Color As String, ByVal AreaNo As String) As Boolean
        Dim str As String
        If id.Length = 0 Then
            str = "insert into AreaInfo (areaNo ,areaName , x,y,length,width,color,gb ) values ('" & Esc(Code) & "','" & Esc(Name) & "', '" & Esc(X) & "','" & Esc(Y) & "','" & Esc(Len) & "','" & Esc(Width) & "','" & Esc(Color) & "','" & Esc(AreaNo) & "')"
        Else
            str = "update AreaInfo set areaName ='" & Esc(Name) & "',areaNo ='" & Esc(Code) & "',x ='" & Esc(X) & "',y ='" & Esc(Y) & "',length ='" & Esc(Len) & "',width='" & Esc(Width) & "' ,color ='" & Esc(Color) & "' ,gb='" & Esc(AreaNo) & "' where id=" & Num(id) & ""
        End If
        If dbop.Update(str) = True Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
