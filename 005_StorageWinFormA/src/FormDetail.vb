' Shows the goods rows matching the number in T_GoodsNo and, on double-click, hands the chosen
' row's order and bill numbers back to the caller with DialogResult.Yes.
Option Explicit On 
Imports StorageCommonA
Public Class FormDetail
    Inherits StorageCommonA.FormCss

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    Public OrderNo As String
    Public BillNo As String
    Private Sub FormDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New StorageDataAccessA.GoodsDB
        Dim dt As New DataTable
        Dim strWhere As String
        strWhere = T_GoodsNo.Text
        ' Single quotes are doubled so the goods number stays inside the SQL string literal.
        dt = obj.Infoview("*", " and 货物编号='" + Replace(strWhere, "'", "''") + "'", "")
        DG.DataSource = dt
        Dim objFormatDG As New StorageBusniessFacadeA.FormGoodsInfoDG(DG)
        objFormatDG.getFormatDataGrid()
    End Sub

    Private Sub DG_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG.DoubleClick
        ' An empty grid leaves both fields unset and the dialog open.
        If DG.VisibleRowCount = 0 Then Exit Sub
        ' Zero-based column indexes, so these read the third and fourth columns.
        OrderNo = DG.Item(DG.CurrentRowIndex, 2).ToString
        BillNo = DG.Item(DG.CurrentRowIndex, 3).ToString
        Me.DialogResult = DialogResult.Yes
        Me.Close()
        Me.Dispose()

    End Sub
End Class
