Imports System.Reflection
Imports StorageWinFormA

' 财务结算 › 帐单操作: bills entered through FormFee, found through FormFeeSearch and totalled, then
' audited (FormAuditing), reconciled, signed (FormSign) and written off on FormFeeManage.
Public Class BillingTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the three fresh bills
    ''' the constructor enters.
    ''' </summary>
    Private ReadOnly fm As New FormFeeManage

    Public Sub New()
        Session.Start()
        fm.Show()
        ' Split on the space gives the direction and the amount, for example "应付 200" gives 应付 and
        ' 200. Bills receive Z1 to Z3 in this order.
        For Each bill As String In {"应收 100", "应付 200", "应收 50"}
            Click(fm.B_AddFee, Sub(f)
                                   Dim fee As FormFee = f
                                   fee.B_FeeType.Text = "仓储费"
                                   fee.C_IO.Text = Split(bill)(0)
                                   fee.T_money.Text = Split(bill)(1)
                                   fee.B_Save.PerformClick()
                               End Sub)
        Next
        ' Reloads every bill into the grid, as the reload after a filtered search below shows.
        fm.SimpleButton1.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fm.Close()
    End Sub

    ' Clicks a button; `work` fills and closes the modal form it opens. Returns what the boxes said.
    Private Shared Function Click(ByVal button As Button, Optional ByVal work As Action(Of Form) = Nothing, Optional ByVal answer As DialogResult = DialogResult.Yes) As List(Of String)
        ' OnForm posts work with BeginInvoke, so it runs once the modal form's loop is running.
        ' Any exception is kept and the form closed so PerformClick can return, then it is
        ' rethrown here. A call that passes no work fails if a form opens, because work(f) throws.
        Dim failure As Exception = Nothing
        Using boxes As New Dialogs(answer)
            boxes.OnForm = Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                                                                     Try
                                                                         work(f)
                                                                     Catch ex As Exception
                                                                         failure = ex
                                                                         f.Close()
                                                                     End Try
                                                                 End Sub))
            button.PerformClick()
            If failure IsNot Nothing Then Throw failure
            Return boxes.Texts
        End Using
    End Function

    ' Selects just these rows of the bill grid, the first one current.
    Private Sub Pick(ByVal ParamArray rows As Integer())
        ' The current row is set before the selection is rebuilt. Pick() with no rows clears every
        ' selection and leaves the current row alone.
        If rows.Length > 0 Then fm.DataGrid1.CurrentRowIndex = rows(0)
        For i As Integer = 0 To States().Length - 1
            fm.DataGrid1.UnSelect(i)
        Next
        For Each i As Integer In rows
            fm.DataGrid1.Select(i)
        Next
    End Sub

    Private Function States() As String()
        ' Column 1 of the bound table holds each bill's state text.
        Return CType(fm.DataGrid1.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(1))).ToArray()
    End Function

    Private Function Totals() As String
        ' Credit, debit and balance totals. After loading, credit is 100+50=150, debit is 200, and
        ' balance is -50.
        Return fm.TextEdit10.Text & " " & fm.TextEdit11.Text & " " & fm.TextEdit12.Text
    End Function

    Private Shared Function Db(ByVal columns As String) As String()
        ' Reads deleted bills out, in entry order, as text. SQL concatenation with "||" lets one
        ' column carry several fields; callers strip ".0" from numbers.
        Return TestDb.Query("select " & columns & " from Fee where Isdel=0 order by Id").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Function Audit(ByVal back As Boolean, Optional ByVal note As String = "") As List(Of String)
        Return Click(fm.B_Auditing, Sub(f)
                                        Dim a As FormAuditing = f
                                        a.T_mark.Text = note
                                        ' B_Back returns the bill with the note, and B_Auditing
                                        ' approves it.
                                        If back Then a.B_Back.PerformClick() Else a.B_Auditing.PerformClick()
                                    End Sub)
    End Function

    Private Function Sign(ByVal tag As String) As List(Of String)
        Return Click(fm.B_Sign, Sub(f)
                                    Dim s As FormSign = f
                                    ' The tag's leading digit becomes SignTag: 1 signs the bill
                                    ' and 2 returns it.
                                    s.C_sign.Text = tag
                                    s.b_save.PerformClick()
                                End Sub)
    End Function

    ' 查询: `fill` sets FormFeeSearch's filters; a picker it opens takes its first row.
    Private Function Search(ByVal fill As Action(Of FormFeeSearch)) As List(Of String)
        ' Pickers opened from the search form get their private DG_DoubleClick handler invoked,
        ' choosing whatever row is current.
        Return Click(fm.B_Search, Sub(f)
                                      If TypeOf f Is FormFeeSearch Then
                                          fill(f)
                                          CType(f, FormFeeSearch).B_Enter.PerformClick()
                                      Else
                                          f.GetType().GetMethod("DG_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                                      End If
                                  End Sub)
    End Function

    <Fact>
    Public Sub MenuOpensTheBillsWhereTheyAreEnteredEditedAndDeleted()
        Dim opened As String = ""
        Using main As New FormMain
            main.Show()
            Using boxes As New Dialogs
                boxes.OnForm = Sub(f)
                                   ' Records the title and whether write-off is enabled for this
                                   ' user.
                                   opened = f.Text & " " & CType(f, FormFeeManage).B_Over.Enabled
                                   f.Close()
                               End Sub
                main.MenuItem12.PerformClick()
            End Using
            main.Close()
        End Using
        Assert.Equal("帐单操作 True", opened)
        ' 应收 amounts land in Credit and 应付 amounts in Debit.
        Assert.Equal({"Z1 100 0", "Z2 0 200", "Z3 50 0"}, Db("AccountNo||' '||Credit||' '||Debit").Select(Function(s) s.Replace(".0", "")))
        Assert.Equal({"新录入", "新录入", "新录入"}, States())
        Assert.Equal("150 200 -50", Totals())
        Dim loaded As String = ""
        ' The third bill (Z3) loads into FormFee, and its amount is resaved as 35.
        Pick(2)
        Click(fm.B_Amend, Sub(f)
                              Dim fee As FormFee = f
                              loaded = fee.T_AccountNo.Text & " " & fee.C_IO.Text & " " & fee.T_money.Text
                              fee.T_money.Text = "35"
                              fee.B_Save.PerformClick()
                          End Sub)
        Assert.Equal("Z3 应收 50", loaded)
        Assert.Equal("35", Db("Credit")(2).Replace(".0", ""))
        ' Answering No keeps Z3; the second click, answered Yes, deletes it.
        Assert.Equal({"是否确定删除？"}, Click(fm.B_Delete, answer:=DialogResult.No))
        Assert.Equal({"是否确定删除？", "删除成功！"}, Click(fm.B_Delete))
        Assert.Equal({"Z1", "Z2"}, Db("AccountNo"))
    End Sub

    <Fact>
    Public Sub SearchFiltersByItsFieldsStatesAndDatesAndTotalsTheSelectedRows()
        ' Auditing the first bill gives the state filter below exactly one match.
        Pick(0)
        Audit(False)
        Search(Sub(s) s.T_AccountNo.Text = "Z2")
        Assert.Equal({"新录入"}, States())
        Assert.Equal("0 200 -200", Totals())
        ' The person picker writes back; state and audit date from today narrow to the audited bill.
        Dim person As String = ""
        Search(Sub(s)
                   ' Clicks the person edit's first button; the picker takes its current row and
                   ' writes 管理员 back.
                   s.B_InputPerson.ClickButton(s.B_InputPerson.Properties.Buttons(0))
                   person = s.B_InputPerson.Text
                   s.C_Auditingflag.Text = "1/已审核"
                   s.t_Auditingdate1.DateTime = Today
               End Sub)
        Assert.Equal("管理员", person)
        Assert.Equal({"已审核"}, States())
        ' With no match, a box is shown and the grid keeps the earlier result.
        Assert.Equal({"没有满足条件的帐单"}, Search(Sub(s)
                                                  s.t_Auditingdate1.DateTime = Today.AddDays(-3)
                                                  s.t_Auditingdate2.DateTime = Today.AddDays(-1)
                                              End Sub))
        Assert.Equal({"已审核"}, States())
        ' 清除 empties every filter, the fee type beside the group too.
        Search(Sub(s)
                   s.B_FeeType.Text = "运费"
                   s.T_AccountNo.Text = "Z9"
                   s.B_Clear.PerformClick()
               End Sub)
        Assert.Equal(3, States().Length)
        ' Narrowing to Z3 leaves one row, B_ReShow keeps it, and SimpleButton1 reloads all three.
        Search(Sub(s) s.T_AccountNo.Text = "Z3")
        fm.B_ReShow.PerformClick()
        Assert.Equal(1, States().Length)
        fm.SimpleButton1.PerformClick()
        Assert.Equal(3, States().Length)
        ' Totals only the selected rows 0 and 2: 100+50 credit and no debit. With nothing
        ' selected, every total is 0.
        Pick(0, 2)
        fm.B_StatMoney.PerformClick()
        Assert.Equal("150 0 150", Totals())
        Pick()
        fm.B_StatMoney.PerformClick()
        Assert.Equal("0 0 0", Totals())
    End Sub

    <Fact>
    Public Sub AuditApprovesOrReturnsWithANoteLocksTheBillAndIsCancelled()
        Pick(0, 1)
        ' Approving both rows in one batch gives them the same AuditingNo, S1. A returned bill
        ' gets flag 2 and the note but no number.
        Assert.Equal({"确认要对所选的帐单审核吗？", "审核成功！"}, Audit(False, "同意"))
        Pick(2)
        Assert.Equal({"确认要对所选的帐单审核吗？", "审核退回"}, Audit(True, "金额有误"))
        Assert.Equal({"已审核", "已审核", "审核退回"}, States())
        Assert.Equal({"1 S1 管理员 同意", "1 S1 管理员 同意", "2   金额有误"}, Db("AuditingFlag||' '||trim(AuditingNo)||' '||AuditingPerson||' '||AuditingMemo"))
        Pick(0)
        Assert.Equal({"确认要对所选的帐单审核吗？", "所选的帐单已审核或被退回,无法审核！"}, Audit(False))
        ' Amend and delete refuse an audited row at once, with no confirmation.
        Assert.Equal({"所选的帐单部分已经锁定，无法修改！"}, Click(fm.B_Amend))
        Assert.Equal({"所选的帐单部分已经锁定，无法删除！"}, Click(fm.B_Delete))
        Pick(2)
        ' A returned bill gives the same refusal on amend, delete and reconcile.
        For Each b As Button In {fm.B_Amend, fm.B_Delete, fm.B_Check}
            Assert.Equal({"该帐单已退回，无法进行操作"}, Click(b))
        Next
        Pick(1)
        ' Cancelling restores flag 0 with an empty number. A second cancel is refused because the
        ' bill is no longer audited.
        Assert.Equal({"取消审核，确定吗？", "取消审核成功！"}, Click(fm.B_NotAuditing))
        Assert.Equal({"已审核", "新录入", "审核退回"}, States())
        Assert.Equal("0 ", Db("AuditingFlag||' '||AuditingNo")(1))
        Pick(1)
        Assert.Equal({"取消审核，确定吗？", "所选的帐单部分已经对帐或未生成帐单号或还未审核，本次取消审核退出！"}, Click(fm.B_NotAuditing))
    End Sub

    <Fact>
    Public Sub ReconcileTakesAuditedBillsAndIsUndoneUntilSigned()
        Pick(0, 1)
        Audit(False)
        Pick(2)
        Dim refused As String = "所选的帐单部分已经对帐或未审核或未生成帐单号，请重新选择对帐，本次对帐退出！"
        ' Row 2 was never audited, so it is refused after the confirmation.
        Assert.Equal({"确认对帐，确定吗？", refused}, Click(fm.B_Check))
        Pick(0, 1)
        ' Both bills share reconcile number D1. Afterwards they can be neither reconciled again
        ' nor have their audit cancelled.
        Assert.Equal({"确认对帐，确定吗？", "对帐成功！"}, Click(fm.B_Check))
        Assert.Equal({"已对帐", "已对帐", "新录入"}, States())
        Assert.Equal({"1 D1 管理员", "1 D1 管理员", "0  "}, Db("CheckFlag||' '||CheckNo||' '||CheckPerson"))
        Pick(0, 1)
        Assert.Equal({"确认对帐，确定吗？", refused}, Click(fm.B_Check))
        Assert.Equal({"取消审核，确定吗？", "所选的帐单部分已经对帐或未生成帐单号或还未审核，本次取消审核退出！"}, Click(fm.B_NotAuditing))
        Pick(1)
        ' Undoing reconciliation returns row 1 to 已审核. A second undo is refused.
        Assert.Equal({"取消对帐，确定吗？", "取消对帐成功！"}, Click(fm.B_NotCheck))
        Assert.Equal({"已对帐", "已审核", "新录入"}, States())
        Assert.Equal("0 ", Db("CheckFlag||' '||CheckNo")(1))
        Pick(1)
        Assert.Equal({"取消对帐，确定吗？", "所选的帐单部分已经签字或未生成帐单号或还没对帐，请重新选择，本次取消对帐退出！"}, Click(fm.B_NotCheck))
    End Sub

    <Fact>
    Public Sub SigningSignsOrReturnsReconciledBillsOnly()
        Pick(0, 1, 2)
        Audit(False)
        Pick(0, 1)
        Click(fm.B_Check)
        Dim refused As String = "所选的帐单部分未对帐或未生成帐单号或已签字，请重新选择，本次签字退出！"
        Pick(2)
        ' Signing checks before confirming, so an unreconciled bill is refused with no
        ' confirmation box.
        Assert.Equal({refused}, Click(fm.B_Sign))
        Pick(0)
        Assert.Equal({"确认要对所选的帐单签字吗？", "签字成功！"}, Sign("1/已签字"))
        Pick(1)
        ' A returned bill keeps the signer but gets no SignNo.
        Assert.Equal({"确认要对所选的帐单签字吗？", "已退回"}, Sign("2/退回"))
        Assert.Equal({"已签字", "已退回", "已审核"}, States())
        Assert.Equal({"1 Q1 管理员", "2  管理员", "0  "}, Db("SignTag||' '||trim(SignNo)||' '||SignPerson"))
        Pick(0)
        ' A signed bill can be neither signed again nor have its reconciliation undone.
        Assert.Equal({refused}, Click(fm.B_Sign))
        Assert.Equal({"取消对帐，确定吗？", "所选的帐单部分已经签字或未生成帐单号或还没对帐，请重新选择，本次取消对帐退出！"}, Click(fm.B_NotCheck))
        Pick(1)
        Assert.Equal({"该帐单已退回，无法进行操作"}, Click(fm.B_Sign))
    End Sub

    <Fact>
    Public Sub WriteOffClosesSignedBillsAndEveryStepShowsInStateColourAndDateSearch()
        Pick(0, 1, 2)
        Audit(False)
        Pick(0, 1)
        Click(fm.B_Check)
        Pick(0)
        Sign("1/已签字")
        Pick(1)
        Sign("2/退回")
        Dim refused As String = "所选的帐单部分已经销帐或未签字或未生成帐单号，请重新选择销帐，本次销帐退出！"
        Pick(2)
        ' Write-off confirms first, then refuses the unsigned row 2 and the returned row 1. Row 0
        ' succeeds with X1, and repeating it is refused.
        Assert.Equal({"确认销帐，确定吗？", refused}, Click(fm.B_Over))
        Pick(1)
        Assert.Equal({"确认销帐，确定吗？", "该帐单已退回，无法进行操作"}, Click(fm.B_Over))
        Pick(0)
        Assert.Equal({"确认销帐，确定吗？", "销帐成功！"}, Click(fm.B_Over))
        Assert.Equal({"确认销帐，确定吗？", refused}, Click(fm.B_Over))
        Assert.Equal({"1 X1 管理员", "0  ", "0  "}, Db("OverFlag||' '||OverNo||' '||OverPerson"))
        Assert.Equal({"已销帐", "已退回", "已审核"}, States())
        Pick()
        ' Colours follow each row's state: written off is Crimson, returned is DimGray, and
        ' audited is Olive.
        Dim dg As New StorageBusniessFacadeA.FormFeeDG(fm.DataGrid1)
        Dim colours As New List(Of String)
        For i As Integer = 0 To 2
            Dim cell As New MyControl.DataGridFormatCellEventArgs(i, Brushes.Black)
            dg.FormatGridCells(Nothing, cell)
            colours.Add(CType(cell.ForeBrush, SolidBrush).Color.Name)
        Next
        Assert.Equal({"Crimson", "DimGray", "Olive"}, colours)
        ' Each of the four date ranges, from today, finds the bills that reached its step.
        Dim found As New List(Of Integer)
        ' Each search sets only a start date of today. Three bills were audited, two reconciled
        ' and two signed or returned, and one was written off.
        Dim ranges As Func(Of FormFeeSearch, DevExpress.XtraEditors.DateEdit)() = {Function(s) s.t_Auditingdate1, Function(s) s.t_checkDate1, Function(s) s.t_signdate1, Function(s) s.t_overDate1}
        For Each range In ranges
            Search(Sub(s) range(s).DateTime = Today)
            found.Add(States().Length)
        Next
        Assert.Equal({3, 2, 2, 1}, found)
    End Sub
End Class
