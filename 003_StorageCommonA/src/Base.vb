' A generic browse-and-maintain grid form, built with a data table, a table name, a view name, an
' editor form type name, two column selectors, two highlight counts and a caption. On load it
' binds the table to DG, formats the grid through BaseDG and fills C_Type with column captions.
' Typing filters locally, and B_Search queries the view. Add and edit open the editor form through
' reflection, and delete marks rows through MassUpdate. Each of these then reloads the shared
' PublicInfo tables. A double-click copies cells into the calling form's tb.
Imports DBOP
Imports StorageBusniessFacadeA
Imports StorageDataAccessA
Imports MyControl
Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraEditors

Public Class Base

    ''' <summary>
    ''' Runs the SELECT text built in B_Search and B_Refurbish; only the first table of the returned
    ''' DataSet is used.
    ''' </summary>
    Dim dbAccess As New DBOPA

    '原窗体名称定义
    Public a As FormCss

    '数据表名定义
    Dim DtName As String

    '视图名称定义
    Dim DvName As String

    '需打开的窗体的名称
    Dim FormName As String

    '用于定义要添加到起初窗体的文本框的标题的数，$标识分开，一般为二或零
    Dim SelStr1 As String
    ''' <summary>
    ''' Both are read with CInt as grid column indexes in DG_DoubleClick; an empty SelStr2 copies
    ''' only the SelStr1 column, and an empty SelStr1 copies nothing.
    ''' </summary>
    Dim SelStr2 As String

    '传进datagrid
    Dim BasicDT As New DataTable

    '需标红的数据表数据行数
    Dim comm As New UpdateData.MassUpdate
    Dim PL As New PublicClass
    ''' <summary>
    ''' RedCell and DelCell are only handed to BaseDG when the form loads.
    ''' </summary>
    Dim RedCell As Integer

    '已经删除的数据行
    Dim DelCell As Integer
    ''' <summary>
    ''' Becomes the window caption on load.
    ''' </summary>
    Dim name1 As String

    Public Sub New()
        MyBase.New()
        '该调用是设计器所必需的。
        InitializeComponent()
    End Sub

    '先从上头传下所需要的信息：FormCss形式的童年名称，String形式的表明、视图名，String形式的处于运行状态中的窗体名称、Integer形式的需要标红数据的行数、Integer形式的需删除的行数和String形式的处于运行状态中的窗体名称
    Public Sub New(ByVal BasecDTName As DataTable, ByVal TableName As String, ByVal TableViewName As String, ByVal OpenFormName As String, ByVal Selstr11 As String, ByVal Selstr12 As String, ByVal isRedCell As Integer, ByVal isDelCell As Integer, ByVal name As String)
        ' Only stores the arguments; no query runs until the form loads or a button is pressed.
        MyBase.New()
        BasicDT = BasecDTName
        DtName = TableName
        DvName = TableViewName
        FormName = OpenFormName
        SelStr1 = Selstr11
        SelStr2 = Selstr12
        RedCell = isRedCell
        DelCell = isDelCell
        name1 = name
        '该调用是设计器所必需的。
        InitializeComponent()
    End Sub

    '窗体加载时初始化，载入时需要guide总列数、暂时用不上
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The table is bound first because BaseDG formats the grid it is given, and DG is then
            ' replaced by the grid it returns.
            DG.DataSource = BasicDT
            '指红数据
            Dim myph As New BaseDG(DG, RedCell, DelCell)
            DG = myph.getFormatDataGrid()

            Me.Text = name1
            '将数据表的头列设置为第一个选择框的text
            C_Type.Text = BasicDT.Columns(1).Caption
            '将数据表的头列设置为第一个选择框的items
            Dim i As Integer
            ' Starting at 1 leaves column 0, which B_Edit reads as the row ID, out of the search
            ' choices. With columns ID, Name, Code, the list holds Name and Code and shows Name. A
            ' table with fewer than two columns makes Columns(1) throw, ending in the message box.
            For i = 1 To BasicDT.Columns.Count - 1
                C_Type.Properties.Items.Add(BasicDT.Columns(i).Caption)
            Next
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    '执行类别选择框text更改时事件
    Private Sub T_Content_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_Content.TextChanged
        ' The filter works on the bound grid without a query. Clearing the text rebinds BasicDT,
        ' which undoes both a filter and a B_Search result.
        Try
            '当选择框的存在字符时
            If C_Type.Text.Length > 0 And T_Content.Text.Length > 0 Then
                '执行查询条件的选择
                Call PublicClass.SelectOP(DG, C_Type.Text, T_Content.Text)
            End If
            '否则若文本框选择无时，添加全部数据表数据
            If T_Content.Text = "" Then
                DG.DataSource = BasicDT
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    '执行查询按钮事件
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Try
            Dim str As String
            '静态数据表定义
            Dim mydt As DataTable
            '当选择框的存在字符时
            If C_Type.Text.Length > 0 And T_Content.Text.Length > 0 Then
                ' The column name is bracket-quoted with "]" doubled, and the value has "'"
                ' doubled. C_Type "Name" and T_Content "O'Neil" give "where [Name] like
                ' '%O''Neil%'". Any "%" or "_" typed still acts as a wildcard.
                str = "select * from " & DvName & " where [" & C_Type.Text.Replace("]", "]]") & "] like '%" & T_Content.Text.Replace("'", "''") & "%'"
                '以加入数据的数据集中一个数据表
                mydt = dbAccess.search(str).Tables(0)
                ' Only the grid gets the result; BasicDT keeps the earlier data.
                DG.DataSource = mydt
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    '执行增加按钮事件
    Private Sub B_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click
        Try
            ' With True, an unknown FormName throws instead of returning Nothing. The type must
            ' have a public parameterless constructor, or GetConstructor returns Nothing and
            ' Invoke fails into the catch.
            Dim mytype As Type = Type.GetType(FormName, True)
            Dim myInfo As ConstructorInfo
            Dim myForm As Form
            myInfo = CType(mytype.GetConstructor(Type.EmptyTypes), ConstructorInfo)
            myForm = CType(myInfo.Invoke(Nothing), Form)
            ' Only a Yes result reloads the grid, so the editor form must close with
            ' DialogResult.Yes after saving.
            If myForm.ShowDialog = DialogResult.Yes Then
                B_Refurbish.PerformClick()
            End If
            myForm.Dispose()

            ' The six PublicInfo tables are reloaded after every dialog, whatever its result, so
            ' other forms see the rows changed here.
            Dim myUser As New UserDB
            Dim myCustomer As New CustomerDB
            Dim myFeeType As New FeeTypeDB
            Dim myRate As New RateDB
            Dim myGoodsType As New GoodsTypeDB
            Dim myStorage As New StorageDB
            Dim myRateDay As New RateDayDB
            PublicInfo.DTUserInfo = myUser.DTUserInfo()
            PublicInfo.DTCustomerInfo = myCustomer.DTCustomerInfo()
            PublicInfo.DTFeeTypeInfo = myFeeType.DTFeeTypeInfo()
            PublicInfo.DTRateInfo = CType(myRate.DTRateInfo(), DataTable)
            PublicInfo.DTGoodsTypeInfo = CType(myGoodsType.DTGoodsTypeInfo(), DataTable)
            PublicInfo.DTRateDayInfo = myRateDay.DTRateDayInfo()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    '执行刷新按钮时事件
    Private Sub B_Refurbish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Refurbish.Click
        Try
            '单条存储过程执行语句命令
            Dim str As String
            '调用主模板数据集
            str = "select * from " & DvName & " "
            '定义加入数据主模板数据表
            BasicDT = dbAccess.search(str).Tables(0)
            DG.DataSource = BasicDT

            Dim myUser As New UserDB
            Dim myCustomer As New CustomerDB
            Dim myFeeType As New FeeTypeDB
            Dim myRate As New RateDB
            Dim myGoodsType As New GoodsTypeDB
            Dim myStorage As New StorageDB
            Dim myRateDay As New RateDayDB
            PublicInfo.DTUserInfo = myUser.DTUserInfo()
            PublicInfo.DTCustomerInfo = myCustomer.DTCustomerInfo()
            PublicInfo.DTFeeTypeInfo = myFeeType.DTFeeTypeInfo()
            PublicInfo.DTRateInfo = CType(myRate.DTRateInfo(), DataTable)
            PublicInfo.DTGoodsTypeInfo = CType(myGoodsType.DTGoodsTypeInfo(), DataTable)
            PublicInfo.DTRateDayInfo = myRateDay.DTRateDayInfo()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    '执行修改按钮事件
    Private Sub B_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Edit.Click
        Try
            Dim mytype As Type = Type.GetType(FormName, True)
            Dim myInfo As ConstructorInfo
            Dim myForm As FormCss
            myInfo = CType(mytype.GetConstructor(Type.EmptyTypes), ConstructorInfo)
            ' This cast needs the editor form to derive from FormCss, since it is given an ID.
            myForm = CType(myInfo.Invoke(Nothing), FormCss)
            ' The ID comes from column 0 of the selected row.
            myForm.ID = DG.Item(DG.CurrentRowIndex, 0)
            If myForm.ShowDialog = DialogResult.Yes Then
                B_Refurbish.PerformClick()
            End If
            myForm.Dispose()

            Dim myUser As New UserDB
            Dim myCustomer As New CustomerDB
            Dim myFeeType As New FeeTypeDB
            Dim myRate As New RateDB
            Dim myGoodsType As New GoodsTypeDB
            Dim myStorage As New StorageDB
            Dim myRateDay As New RateDayDB
            PublicInfo.DTUserInfo = myUser.DTUserInfo()
            PublicInfo.DTCustomerInfo = myCustomer.DTCustomerInfo()
            PublicInfo.DTFeeTypeInfo = myFeeType.DTFeeTypeInfo()
            PublicInfo.DTRateInfo = CType(myRate.DTRateInfo(), DataTable)
            PublicInfo.DTGoodsTypeInfo = CType(myGoodsType.DTGoodsTypeInfo(), DataTable)
            PublicInfo.DTRateDayInfo = myRateDay.DTRateDayInfo()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    Private Sub B_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        ' The instance is made before the Try, so its construction is outside the error handler.
        Dim ud As New UpdateData.MassUpdate
        Try
            ' The cache reload below runs even when the user declines.
            If PublicClass.DeleteYesNo() Then
                ' The statement ends with "where id in ", leaving MassUpdate to append the ids.
                ' Setting isdel to 1 marks rows rather than removing them.
                Call ud.Update(DG, " update " & DtName & " set isdel=1 where id in ", 0)
                ' The grid is reloaded before the success message, so the marked rows are already
                ' gone from view.
                B_Refurbish.PerformClick()
                Call PublicClass.DeleteSuccess()
            End If

            Dim myUser As New UserDB
            Dim myCustomer As New CustomerDB
            Dim myFeeType As New FeeTypeDB
            Dim myRate As New RateDB
            Dim myGoodsType As New GoodsTypeDB
            Dim myStorage As New StorageDB
            Dim myRateDay As New RateDayDB
            PublicInfo.DTUserInfo = myUser.DTUserInfo()
            PublicInfo.DTCustomerInfo = myCustomer.DTCustomerInfo()
            PublicInfo.DTFeeTypeInfo = myFeeType.DTFeeTypeInfo()
            PublicInfo.DTRateInfo = CType(myRate.DTRateInfo(), DataTable)
            PublicInfo.DTGoodsTypeInfo = CType(myGoodsType.DTGoodsTypeInfo(), DataTable)
            PublicInfo.DTRateDayInfo = myRateDay.DTRateDayInfo()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    '执行DataGrid双击时事件
    Private Sub DG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG.DoubleClick
        ' Public field a must be set by the caller first; if it is Nothing, the double-click does
        ' nothing and the form stays open. With SelStr1 "0", SelStr2 "1" and a row holding 12 and
        ' Steel, a.tb gets "12/Steel".
        Try
            '当第一和第二响应单元不为“”时为menu自动添加的DataGridTextBoxColumn且第二响应列不为“”
            If SelStr1 <> "" And SelStr2 <> "" Then
                '确认在同组中OpenFormChildName窗体是否已经打开
                If Not a Is Nothing Then
                    '将SelStr1、SelStr2表示的DataGridTextBoxColumn对象连接上"/"分别加入到运行状态中的窗体表示为OpenFormChildName窗体的TextBox的文本中并关闭子体Base窗体
                    a.tb.Text = DG.Item(DG.CurrentRowIndex, CInt(SelStr1)) & "/" & DG.Item(DG.CurrentRowIndex, CInt(SelStr2))
                    '关闭子体Base窗体
                    Me.Close()
                End If
            End If

            '当第一响应单元不为“”而第二响应单元为“”时为menu自动添加的DataGridTextBoxColumn
            If SelStr1 <> "" And SelStr2 = "" Then
                '如同组中OpenFormChildName窗体已经打开时
                If Not a Is Nothing Then
                    '将SelStr1表示的DataGridTextBoxColumn对象加入到运行状态中的窗体表示为OpenFormChildName窗体的TextBox的文本中并关闭子体Base窗体
                    a.tb.Text = DG.Item(DG.CurrentRowIndex, CInt(SelStr1))
                    '关闭子体Base窗体
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            ' A non-numeric SelStr1 or SelStr2 makes CInt throw, and the error is shown here.
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
