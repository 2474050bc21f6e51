'******************************************************************************
'
' Filename: FormInStat.vb
'
' Purpose:应收统计
'
'******************************************************************************
#Region " Namespace"
Imports StorageCommonA
Imports MyControl
Imports KHVbLibrary
Imports StorageDataAccessA

#End Region
''' <summary>
''' Totals receivables and payables per fee object and fee type. B_Enter_Click builds an extra
''' filter from the entry-date, write-off-date and fee-object fields. It passes that filter and a
''' grouping clause to FeeDB.Infoview, binds the result to the grid and sums the totals.
''' B_clear_Click resets the inputs and the grid. B_FeeType_ButtonClick assigns B_FeeType to tb and
''' opens a modal lookup owned by this form.
''' </summary>
Public Class FormInStat
    Inherits StorageCommonA.FormCss


#Region "构造函数(Constructors)"

    Public Sub New()
        Me.InitializeComponent()

    End Sub
#End Region


#Region "事件处理(Event)"
    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Try
            Dim objFee As New FeeDB
            Dim dt As New DataTable
            Dim dbCreditTot As Double = 0
            Dim dbDebitTot As Double = 0
            Dim dbCredittotA As Double = 0
            Dim dbDebittotA As Double = 0
            Dim objOrder As New OrderDB
            Dim strsearchstring As String = ""

            Dim t_inptdate1A As String = t_inptdate1.Text
            Dim t_inptdate2A As String = t_inptdate2.Text
            Dim t_overdate1A As String = t_overDate1.Text
            Dim t_overdate2A As String = t_overDate2.Text

            ' If only the start date is filled, the end defaults to the current time, so the range
            ' runs from the start date to now. If the start date is empty, the date filter is
            ' skipped even when the end date is filled.
            If t_inptdate1.Text <> "" Then
                If t_inptdate2.Text = "" Then
                    t_inptdate2A = Now()
                End If
                strsearchstring = strsearchstring + " and  录单时间 between #" + t_inptdate1A + "# and #" + t_inptdate2A + "#"
            End If
            If t_overDate1.Text <> "" Then
                If t_overDate2.Text = "" Then
                    t_overdate2A = Now()
                End If
                strsearchstring = strsearchstring + " and 销帐时间 between #" + t_overdate1A + "# and #" + t_overdate2A + "#"
            End If
            If B_FeeType.Text <> "" Then
                ' Single quotes are doubled so a name that contains an apostrophe stays inside the
                ' string literal.
                strsearchstring = strsearchstring + "and 费用对象='" + Replace(B_FeeType.Text, "'", "''") + "'"
            End If
            ' Each returned row holds fee object, fee type, receivable sum, payable sum and their
            ' difference. The ordinal positions 2 and 3 used below depend on this column order.
            dt = objFee.Infoview("费用对象,费用类型,sum(应收) as 应收金额,sum(应付) as 应付金额,sum(应收)-sum(应付) as 收付差额", "" + strsearchstring + " ", "group by 费用对象,费用类型")
            DataGrid1.DataSource = dt
            ' This is the number of grouped rows, not the number of fee records.
            T_Total.Text = dt.Rows.Count
            If dt.Rows.Count > 0 Then
                Dim item As DataRow
                For i As Integer = 0 To dt.Rows.Count - 1
                    item = dt.Rows(i)
                    ' Totals are summed across all groups. For example, groups of 100/40 and 50/10
                    ' give credit 150, debit 50 and balance 100.
                    dbCreditTot += item(2)
                    dbDebitTot += item(3)
                    item = Nothing
                Next
            End If
            T_Credit.Text = dbCreditTot
            T_Debit.Text = dbDebitTot
            T_Balance.Text = dbCreditTot - dbDebitTot
            dt.Dispose()


        Catch exp As Exception
            ' Any failure while querying or summing shows the error description in a message box.
            MsgBox(Err.Description)
        End Try


    End Sub


    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region


    Private Sub B_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_clear.Click
        ' Clears both input groups, then binds an empty table so the grid shows no rows.
        StorageCommonA.FormCss.ClearControl(GroupBox1)
        StorageCommonA.FormCss.ClearControl(GroupBox5)
        Dim dt As New DataTable
        DataGrid1.DataSource = dt
        dt.Dispose()
    End Sub


    Private Sub B_FeeType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_FeeType.ButtonClick
        Try
            tb = B_FeeType
            ' The lookup is built over PublicInfo.DTCustomerInfo, shown modally, and disposed once
            ' it closes.
            Dim f As New Base(PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "2", "", 4, 3, "费用对象")
            f.a = Me
            f.ShowDialog()
            f.Dispose()
        Catch exp As Exception
            MsgBox(Err.Description)
        End Try

    End Sub
End Class
