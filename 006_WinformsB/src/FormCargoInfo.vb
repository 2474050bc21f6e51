''' <summary>
''' Shows one depot's stored details and the stock held in it. On load, the id already in l_id
''' selects a depot row whose fields fill the text boxes, a count keyed on its DepotNo fills
''' T_NowNum, and the grid is bound to in-list rows whose StorageNo is a SalverNo of this depot;
''' B_Clear reruns that grid query.
''' </summary>
Public Class FormCargoInfo
    Inherits WinformsB.BasicForm
    Dim ds As New DataTable


#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub


#End Region

    ''' <summary>
    ''' Nothing loads unless l_id is set before Load fires; ds.Rows(0) assumes GetInfo returned at
    ''' least one row.
    ''' </summary>
    Private Sub FormDepotInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim id As String
        Dim myrows As Integer
        id = l_id.Text
        If id.Length > 0 Then

            Dim dep1 As New DataAccessB.DepotInfoDB
            ds = dep1.GetInfo(id)
            ' Quotes are doubled to fit inside the SQL literal, so O'K becomes O''K.
            myrows = dep1.GetCount(" and depotno='" & Replace(ds.Rows(0).Item("DepotNo"), "'", "''") & "'")
            dep1 = Nothing
            Dim dr As DataRow = ds.Rows(0)
            t_code.Text = dr.Item("DepotNo")
            t_name.Text = dr.Item("DePotName")

            T_MaxLoadage.Text = dr.Item("MaxLoadage")
            T_MaxVol.Text = dr.Item("MaxVol")
            T_MaxNum.Text = dr.Item("MaxNum")
            T_area.Text = dr.Item("Area")
            T_Type.Text = dr.Item("Type")
            T_NowNum.Text = myrows
            T_Memo.Text = dr.Item("memo1")
            dr = Nothing
            Dim depin As New DataAccessB.DepotInfoDB
            Dim mytable As New DataTable
            ' Keeps rows with InFlag or attemperflag set and OutFlag 0, limited to non-deleted
            ' SalverInfo rows of this depot.
            mytable = depin.GetListIn(" and ( InFlag=1 or attemperflag=1)  and OutFlag=0 and StorageNo in (select SalverNo from SalverInfo where Isdel=0 and DepotNo='" & Replace(t_code.Text, "'", "''") & "')")
            DG.DataSource = mytable
            Dim funcs As New DepotInfoDG(DG)
            funcs.getFormatDataGrid()
            depin = Nothing
        End If

    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click

        Dim depin As New DataAccessB.DepotInfoDB
        Dim mytable As New DataTable
        ' Uses t_code's current text, so editing it changes which depot is listed.
        mytable = depin.GetListIn(" and ( InFlag=1 or attemperflag=1) and OutFlag=0 and StorageNo in (select SalverNo from SalverInfo where Isdel=0 and DepotNo='" & Replace(t_code.Text, "'", "''") & "')")
        DG.DataSource = mytable

        Dim funcs As New DepotInfoDG(DG)
        funcs.getFormatDataGrid()
        depin = Nothing

    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        ' The caller sees Yes when the form is left through this button.
        DialogResult = DialogResult.Yes
        Close()
        Dispose()
    End Sub
End Class
