' Lists orders that are not fully shipped and whose expected outbound date falls before a chosen
' date. Search first reads the expected outbound date and order number of each unfinished order,
' collects matching numbers into a quoted IN list, then queries full rows for those orders and
' formats the grid.
Option Explicit On 

Imports StorageCommonA.FormCss
Imports StorageDataAccessA.OrderDB
Imports StorageBusniessFacadeA

Partial Public Class FormWarningSearch

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#Region "变量定义区"

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Dim OrderDB As New StorageDataAccessA.OrderDB
        Dim dt As New DataTable
        Dim dr As DataTable = New DataTable
        Dim i As Integer
        Dim UpDate As Date
        Dim WillDate As Date
        ' Starts with a '0' placeholder so the list is never empty; each match appends ','number,
        ' and the closing quote is added in the second query.
        Dim WareHouse_id As String = " ('0"
        WillDate = Me.T_SelectDate.DateTime
        dt = OrderDB.Infoview("预计出库时间,订单编号", " and 状态 <> '已全部出库'", "")
        Dim DiffDate As Integer
        For i = 0 To dt.Rows.Count - 1
            UpDate = dt.Rows(i).Item(0)
            ' Days from the selected date to the expected date: selected the 10th, expected the
            ' 8th gives -2, which matches.
            DiffDate = DateDiff(DateInterval.Day, WillDate, UpDate)
            ' Same-day orders (0) are excluded; doubling quotes keeps order numbers valid inside
            ' SQL literals.
            If DiffDate < 0 And DiffDate > -1000 Then WareHouse_id = WareHouse_id & "','" & Replace(dt.Rows(i).Item(1).ToString(), "'", "''")

        Next

        dr = OrderDB.Infoview("id,状态,订单编号,委托号,货主编号,货主名称,计费方式,销售人,价值,件数,体积,重量,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", " and 订单编号 in " & WareHouse_id & "'", ")")
        Me.DataGrid1.DataSource = dr

        Dim DataGridFormatA As New FormOrderDG(Me.DataGrid1)
        DataGridFormatA.getFormatDataGrid()
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(Me.GroupBox1)
        Dim dt As New DataTable
        Me.DataGrid1.DataSource = dt
    End Sub
    Private Sub FormWarningSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults to today, so a first search finds overdue orders.
        Me.T_SelectDate.DateTime = Now.Date
    End Sub


#End Region


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
