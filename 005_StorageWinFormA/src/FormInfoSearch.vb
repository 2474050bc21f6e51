' Declares the partial half of a Windows Forms window derived from StorageCommonA.FormCss that
' owns a large set of DevExpress editors, labels, buttons and one grid. The constructor builds the
' controls, and Dispose tears down the designer component container before handing off to the base
' form. Every control is exposed as a Friend WithEvents field, so event handlers can bind through
' Handles clauses. Most date and time inputs come as DateEdit and TimeEdit fields sharing a stem
' and ending in 1 or 2.
Partial Public Class FormInfoSearch
    Inherits StorageCommonA.FormCss

    ''' <summary>
    ''' The WithEvents fields below stay Nothing until InitializeComponent assigns them, so any code
    ''' that touches a control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, so other managed objects
        ' are touched only then and not during finalization.
        If disposing Then
            ' The container is never created in this half of the class, so it can still be Nothing
            ' here; the check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whatever the flag is, so the base form always releases its own resources after the
        ' components above.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls. WithEvents lets Handles
    ''' clauses attach handlers, and assigning a new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_GoodsType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Date fields and time fields are kept as separate editors, so a full moment must be assembled
    ''' from the matching DateEdit and TimeEdit pair, such as InputDate1 with InputTime1.
    ''' </summary>
    Friend WithEvents InputTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InputDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents InputTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InputDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents B_Storage As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents InCheckTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InCheckDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents InCheckTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InCheckDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_InCheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents T_InCheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' State filters use ComboBoxEdit fields; their item lists are not filled in this half of the
    ''' class.
    ''' </summary>
    Friend WithEvents B_InCheckState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents OutCheckDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents OutCheckTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents OutCheckTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents OutCheckDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_OutCheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents B_OutCheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents B_OutCheckState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents OutTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents OutDate1 As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' Visual Basic accepts non-ASCII identifiers, so this field name is valid as it stands and
    ''' must be kept exactly when referenced.
    ''' </summary>
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents T_BillNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents B_OutPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents T_OutNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents B_OutState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents MoveTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents MoveTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_MovePerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_InPerson As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so adding a field named T_MoveNo or T_InNo
    ''' would collide with these lowercase-prefixed ones.
    ''' </summary>
    Friend WithEvents t_MoveNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_InNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents C_MoveFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents C_Inflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents B_InAttemperPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents t_InAttemperNo As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' This is the only grid field declared on the form, so any result display must go through it.
    ''' </summary>
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents InAttemperTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InAttemperDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InAttemperTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InAttemperDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_InAttemperState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents OutTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents B_PrintInAttemper As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' OutDate2 is declared apart from OutDate1, but it pairs with OutTime2 in the same way as the
    ''' other numbered date and time fields.
    ''' </summary>
    Friend WithEvents OutDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the T_ fields above, T_Count is a plain Label and not a TextEdit, so it offers only
    ''' Text and no DevExpress editor value API.
    ''' </summary>
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' B_Exit is the last SimpleButton field; together with B_Enter, B_clear and B_PrintInAttemper
    ''' it makes up the form's command buttons.
    ''' </summary>
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton

End Class
