' Lets a user edit one account's permission flags through 29 checkboxes. On load, one userinfo row
' is read for the record whose id equals ID. Its username fills t_username, and each flag column
' ticks the checkbox with the same position. On confirm, the same flags are rebuilt, in the same
' order, into an UPDATE SET list keyed by the username text. The update runs only after the name
' is found. Load must therefore run first, because saving relies on the username it fills in.
Imports StorageDataAccessA
Public Class FormJurisdiction

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    ''' <summary>
    ''' Column order in the select list fixes every index below: Item(0) is username, and Item(n)
    ''' for n from 1 to 29 drives CheckBoxn. So IsOrder goes to CheckBox1 and NotFeeCheck to
    ''' CheckBox29.
    ''' </summary>
    Private Sub FormJurisdiction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim UserDB As New UserDB
            Dim dt As New DataTable
            ' Inserting a column in this list shifts every later index and mismatches all the
            ' following checkboxes. The filter fragment starts with "and" and joins ID directly
            ' into the text.
            dt = UserDB.Infoview("username,IsOrder,IsInSearch,IsInCheck,IsInAttemper,IsIn,IsOutSearch,IsOutAttemper,IsOutCheck,IsOut,IsCheckSearch,IsCheck,IsGoodsInfoSearch,IsCheckInfoSearch,IsFeeManage,IsStorage,IsGoodsSum,IsFeeSum,IsUser,IsCustomer,IsRate,IsGoodsType,IsFeeType,IsDoFee, IsAuditing, IsFeeCheck, IsSign, IsOver, NotAuditing, NotFeeCheck ", "and id =" & ID & "", "")
            ' Only the first row is read. If the query returns no rows, Rows(0) throws, and the
            ' Catch below reports the error and closes the form.
            If dt.Rows(0).Item(0) = "" Then
                MsgBox("该用户未注册！！！")
                ' Exit Sub is needed because Close does not stop this handler. Without it, the
                ' flag checks would still run on a form that is being closed.
                Me.Close()
                Exit Sub
            Else
                t_username.Text = dt.Rows(0).Item(0)
            End If
            ' A flag ticks its box only when it equals 1. Any other value leaves the box in its
            ' designer state, because nothing here ever sets Checked to False.
            If dt.Rows(0).Item(1) = 1 Then
                CheckBox1.Checked = True
            End If
            If dt.Rows(0).Item(2) = 1 Then
                CheckBox2.Checked = True
            End If
            If dt.Rows(0).Item(3) = 1 Then
                CheckBox3.Checked = True
            End If
            If dt.Rows(0).Item(4) = 1 Then
                CheckBox4.Checked = True
            End If
            If dt.Rows(0).Item(5) = 1 Then
                CheckBox5.Checked = True
            End If
            If dt.Rows(0).Item(6) = 1 Then
                CheckBox6.Checked = True
            End If
            If dt.Rows(0).Item(7) = 1 Then
                CheckBox7.Checked = True
            End If
            If dt.Rows(0).Item(8) = 1 Then
                CheckBox8.Checked = True
            End If
            If dt.Rows(0).Item(9) = 1 Then
                CheckBox9.Checked = True
            End If
            If dt.Rows(0).Item(10) = 1 Then
                CheckBox10.Checked = True
            End If
            If dt.Rows(0).Item(11) = 1 Then
                CheckBox11.Checked = True
            End If
            If dt.Rows(0).Item(12) = 1 Then
                CheckBox12.Checked = True
            End If
            If dt.Rows(0).Item(13) = 1 Then
                CheckBox13.Checked = True
            End If
            If dt.Rows(0).Item(14) = 1 Then
                CheckBox14.Checked = True
            End If
            If dt.Rows(0).Item(15) = 1 Then
                CheckBox15.Checked = True
            End If
            If dt.Rows(0).Item(16) = 1 Then
                CheckBox16.Checked = True
            End If
            If dt.Rows(0).Item(17) = 1 Then
                CheckBox17.Checked = True
            End If
            If dt.Rows(0).Item(18) = 1 Then
                CheckBox18.Checked = True
            End If
            If dt.Rows(0).Item(19) = 1 Then
                CheckBox19.Checked = True
            End If
            If dt.Rows(0).Item(20) = 1 Then
                CheckBox20.Checked = True
            End If
            If dt.Rows(0).Item(21) = 1 Then
                CheckBox21.Checked = True
            End If
            If dt.Rows(0).Item(22) = 1 Then
                CheckBox22.Checked = True
            End If
            If dt.Rows(0).Item(23) = 1 Then
                CheckBox23.Checked = True
            End If
            If dt.Rows(0).Item(24) = 1 Then
                CheckBox24.Checked = True
            End If
            If dt.Rows(0).Item(25) = 1 Then
                CheckBox25.Checked = True
            End If
            If dt.Rows(0).Item(26) = 1 Then
                CheckBox26.Checked = True
            End If
            If dt.Rows(0).Item(27) = 1 Then
                CheckBox27.Checked = True
            End If
            If dt.Rows(0).Item(28) = 1 Then
                CheckBox28.Checked = True
            End If
            If dt.Rows(0).Item(29) = 1 Then
                CheckBox29.Checked = True
            End If
            ' The table is disposed only on the success path. An exception skips this line.
            dt.Dispose()
        Catch ex As Exception
            ' Any failure while loading, including a missing row, shows the error text and closes
            ' the form. The user is never left with partially filled boxes.
            MsgBox(Err.Description)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Every one of the 29 flags is written on each save. An unticked box therefore resets its
    ''' column to 0, rather than leaving the stored value alone.
    ''' </summary>
    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Try
            Dim UserDB As New UserDB
            Dim username As String = t_username.Text
            Dim str As String = ""
            ' The first flag assigns str instead of appending to it. The SET list starts here, and
            ' each later term is added with &.
            If CheckBox1.Checked = True Then
                str = "IsOrder = 1, "
            Else
                str = "IsOrder = 0, "
            End If

            If CheckBox2.Checked = True Then
                str = str & "IsInSearch =1, "
            Else
                str = str & "IsInSearch =0, "
            End If

            If CheckBox3.Checked = True Then
                str = str & "IsInCheck = 1, "
            Else
                str = str & "IsInCheck =0, "
            End If

            If CheckBox4.Checked = True Then
                ' The extra space before the comma does not change the SQL.
                str = str & "IsInAttemper =1 , "
            Else
                str = str & "IsInAttemper =0, "
            End If

            If CheckBox5.Checked = True Then
                str = str & "IsIn = 1, "
            Else
                str = str & "IsIn =0, "
            End If


            If CheckBox6.Checked = True Then
                str = str & "IsOutSearch = 1, "
            Else
                str = str & "IsOutSearch =0, "
            End If

            If CheckBox7.Checked = True Then
                str = str & "IsOutAttemper = 1, "
            Else
                str = str & "IsOutAttemper =0, "
            End If

            If CheckBox8.Checked = True Then
                str = str & "IsOutCheck = 1, "
            Else
                str = str & "IsOutCheck =0, "
            End If

            If CheckBox9.Checked = True Then
                str = str & "IsOut = 1, "
            Else
                str = str & "IsOut =0, "
            End If


            If CheckBox10.Checked = True Then
                str = str & "IsCheckSearch = 1, "
            Else
                str = str & "IsCheckSearch =0, "
            End If


            If CheckBox11.Checked = True Then
                str = str & "IsCheck = 1, "
            Else
                str = str & "IsCheck =0, "
            End If


            If CheckBox12.Checked = True Then
                str = str & "IsGoodsInfoSearch = 1, "
            Else
                str = str & "IsGoodsInfoSearch =0, "
            End If


            If CheckBox13.Checked = True Then
                str = str & "IsCheckInfoSearch = 1, "
            Else
                str = str & "IsCheckInfoSearch =0, "
            End If


            If CheckBox14.Checked = True Then
                str = str & "IsFeeManage = 1, "
            Else
                str = str & "IsFeeManage =0, "
            End If


            If CheckBox15.Checked = True Then
                str = str & "IsStorage = 1, "
            Else
                str = str & "IsStorage =0, "
            End If


            If CheckBox16.Checked = True Then
                str = str & "IsGoodsSum = 1, "
            Else
                str = str & "IsGoodsSum =0, "
            End If


            If CheckBox17.Checked = True Then
                str = str & "IsFeeSum = 1, "
            Else
                str = str & "IsFeeSum =0, "
            End If


            If CheckBox18.Checked = True Then
                str = str & "IsUser = 1, "
            Else
                str = str & "IsUser =0, "
            End If


            If CheckBox19.Checked = True Then
                str = str & "IsCustomer = 1, "
            Else
                str = str & "IsCustomer =0, "
            End If


            If CheckBox20.Checked = True Then
                str = str & "IsRate = 1, "
            Else
                str = str & "IsRate =0, "
            End If


            If CheckBox21.Checked = True Then
                str = str & "IsGoodsType = 1, "
            Else
                str = str & "IsGoodsType =0, "
            End If


            If CheckBox22.Checked = True Then
                str = str & "IsFeeType = 1, "
            Else
                str = str & "IsFeeType =0, "
            End If


            If CheckBox23.Checked = True Then
                str = str & "IsDoFee = 1, "
            Else
                str = str & "IsDoFee =0, "
            End If

            If CheckBox24.Checked = True Then
                str = str & "IsAuditing = 1, "
            Else
                str = str & "IsAuditing =0, "
            End If

            If CheckBox25.Checked = True Then
                str = str & "IsFeeCheck = 1, "
            Else
                str = str & "IsFeeCheck =0, "
            End If

            If CheckBox26.Checked = True Then
                str = str & "IsSign = 1, "
            Else
                str = str & "IsSign =0, "
            End If

            If CheckBox27.Checked = True Then
                str = str & "IsOver = 1, "
            Else
                str = str & "IsOver =0, "
            End If
            If CheckBox28.Checked = True Then
                str = str & "NotAuditing = 1, "
            Else
                str = str & "NotAuditing =0, "
            End If

            If CheckBox29.Checked = True Then
                str = str & "NotFeeCheck = 1, "
            Else
                str = str & "NotFeeCheck =0, "
            End If

            ' Every earlier term ends in ", ", so this final term closes the list without a
            ' trailing comma. IsSystem is forced to 0 on every save. For example, ticking all
            ' boxes except CheckBox2 gives "IsOrder = 1, IsInSearch =0, ... NotFeeCheck = 1,
            ' IsSystem =0 ".
            str = str & " IsSystem =0 "

            ' Doubling single quotes keeps a name such as O'Neil inside the SQL literal, giving
            ' 'O''Neil'.
            Dim sqlUserName As String = username.Replace("'", "''")

            ' This result is discarded. The next line runs the same query again to test it.
            UserDB.Infoview("*", " and username=" + "'" + sqlUserName + "'", "")
            ' Existence is checked by username text, not by ID. If someone edits t_username, the
            ' save applies to whatever account has that name.
            If UserDB.Infoview("*", " and username=" + "'" + sqlUserName + "'", "").Rows.Count = 0 Then
                MsgBox("没有该用户，请先注册")
                ' Exit Sub leaves the form open, so the name can be corrected and the save
                ' retried.
                Exit Sub
            Else
                ' The update is limited to rows with isdel=0 and the matching username. The form
                ' closes only after the success message.
                UserDB.Update("update [userinfo] set " & str & " where isdel=0 and  [username]=" + "'" + sqlUserName + "'")
                MsgBox("设置成功")
                Me.Close()
            End If

        Catch ex As Exception
            ' Unlike a load failure, a save error leaves the form open with the user's choices
            ' intact.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without saving and without a confirmation prompt. Any ticked or cleared boxes are
    ''' discarded.
    ''' </summary>
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub
End Class
