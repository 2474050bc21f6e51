' Splits one goods record into two parts by quantity. Editing either quantity box sets the other
' to the remainder of initData, then prorates initVol and initWeight by each part's share. Saving
' sends the id, both quantities and the prorated values to GoodsBF.spidGoods.
Imports StorageCommonA
Imports StorageDataAccessA
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class FormSpidGoods
    Inherits StorageCommonA.FormCss

    Friend FormInCheck As StorageWinFormA.FormInCheck
    Friend FormOutCheck As StorageWinFormA.FormOutCheck
    Friend formOutSp As StorageWinFormA.FormOutAttemper
    Friend spWeight1 As Double
    Friend spWeight2 As Double
    Friend spVol1 As Double
    Friend spVol2 As Double
    ''' <summary>
    ''' These totals stay 0 unless set from outside, and at 0 every prorated share is 0.
    ''' </summary>
    Friend initVol As Double
    Friend initWeight As Double

    Private Sub B_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_save.Click
        Try
            Dim gf As StorageBusniessFacadeA.GoodsBF = New StorageBusniessFacadeA.GoodsBF()
            ' A return of 1 leaves the form open with no message. Any other value counts as
            ' success.
            If gf.spidGoods(Me.T_id.Text, spData1.Text, spData2.Text, CStr(spWeight1), CStr(spWeight2), CStr(spVol1), CStr(spVol2)) = 1 Then Exit Sub
            gf = Nothing
            MsgBox("拆分成功,请刷新！")
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub spData1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spData1.EditValueChanged
        Try

            ' Example: with initData 10 and spData1 4, spData2 becomes 6, and an initVol of 2
            ' gives spVol1 0.8 and spVol2 1.2. If CDbl fails on text that isn't a number, the
            ' message is shown and the earlier values stay.
            spData2.Text = CStr(CDbl(initData.Text) * 1 - CDbl(spData1.Text))
            spVol1 = CDbl(spData1.Text) * 1 / (CDbl(initData.Text) * 1) * initVol
            spVol2 = CDbl(spData2.Text) * 1 / (CDbl(initData.Text) * 1) * initVol
            spWeight1 = CDbl(spData1.Text) * 1 / (CDbl(initData.Text) * 1) * initWeight
            spWeight2 = CDbl(spData2.Text) * 1 / (CDbl(initData.Text) * 1) * initWeight
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub spData2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spData2.EditValueChanged
        Try
            ' This mirrors the spData1 handler, so the box edited last decides the split.
            spData1.Text = CStr(CDbl(initData.Text) * 1 - CDbl(spData2.Text))
            spVol1 = CDbl(spData1.Text) * 1 / (CDbl(initData.Text) * 1) * initVol
            spVol2 = CDbl(spData2.Text) * 1 / (CDbl(initData.Text) * 1) * initVol
            spWeight1 = CDbl(spData1.Text) * 1 / (CDbl(initData.Text) * 1) * initWeight
            spWeight2 = CDbl(spData2.Text) * 1 / (CDbl(initData.Text) * 1) * initWeight
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

End Class
