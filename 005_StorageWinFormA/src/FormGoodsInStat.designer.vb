Partial Public Class FormGoodsInStat
    Inherits StorageCommonA.FormCss

    Public Sub New()
        InitializeComponent()
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents T_InCheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents B_OutCheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents B_OutCheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents B_OutCheckState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents B_OutPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents T_OutNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents B_OutState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents MoveTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MoveTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_MovePerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents B_InPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_MoveNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents T_BillNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents t_InNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents C_MoveFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents C_Inflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents B_Storage As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_GoodsType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents InCheckTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InCheckTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents InCheckDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents OutCheckDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OutCheckTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents OutCheckTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents OutCheckDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents OutTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents OutDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents OutTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents OutDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InputTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents InputDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InputTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InputDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents T_vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_InCheckState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents B_InCheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents InCheckDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_SalverNo As DevExpress.XtraEditors.ButtonEdit
End Class
