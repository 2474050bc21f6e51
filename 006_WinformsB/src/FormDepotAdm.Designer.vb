Partial Class FormDepotAdm
    Inherits BasicForm

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents L_Depot As System.Windows.Forms.Label
    Friend WithEvents LB_Salver As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_AddDepot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_AddArea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Choose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CM_Depot As System.Windows.Forms.ContextMenu
    Friend WithEvents MI_Edit As System.Windows.Forms.MenuItem
    Friend WithEvents MI_AddSalver As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Cargo As System.Windows.Forms.MenuItem
    Friend WithEvents CM_Salver As System.Windows.Forms.ContextMenu
    Friend WithEvents MI_EditSalver As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.L_Depot = New System.Windows.Forms.Label
        Me.LB_Salver = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_AddDepot = New DevExpress.XtraEditors.SimpleButton
        Me.B_AddArea = New DevExpress.XtraEditors.SimpleButton
        Me.B_Choose = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.CM_Depot = New System.Windows.Forms.ContextMenu
        Me.MI_Edit = New System.Windows.Forms.MenuItem
        Me.MI_AddSalver = New System.Windows.Forms.MenuItem
        Me.MI_Cargo = New System.Windows.Forms.MenuItem
        Me.CM_Salver = New System.Windows.Forms.ContextMenu
        Me.MI_EditSalver = New System.Windows.Forms.MenuItem
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(580, 512)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LB_Salver)
        Me.GroupBox1.Controls.Add(Me.L_Depot)
        Me.GroupBox1.Location = New System.Drawing.Point(590, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 340)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "货架/托盘"
        '
        'L_Depot
        '
        Me.L_Depot.Location = New System.Drawing.Point(8, 20)
        Me.L_Depot.Name = "L_Depot"
        Me.L_Depot.Size = New System.Drawing.Size(150, 16)
        Me.L_Depot.TabIndex = 0
        Me.L_Depot.Text = "库位："
        '
        'LB_Salver
        '
        Me.LB_Salver.ContextMenu = Me.CM_Salver
        Me.LB_Salver.Location = New System.Drawing.Point(8, 40)
        Me.LB_Salver.Name = "LB_Salver"
        Me.LB_Salver.Size = New System.Drawing.Size(150, 292)
        Me.LB_Salver.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_AddDepot)
        Me.GroupBox2.Controls.Add(Me.B_AddArea)
        Me.GroupBox2.Controls.Add(Me.B_Choose)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Location = New System.Drawing.Point(590, 344)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(166, 172)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'B_AddDepot
        '
        Me.B_AddDepot.Location = New System.Drawing.Point(33, 20)
        Me.B_AddDepot.Name = "B_AddDepot"
        Me.B_AddDepot.Size = New System.Drawing.Size(100, 23)
        Me.B_AddDepot.TabIndex = 0
        Me.B_AddDepot.Text = "新增库位"
        '
        'B_AddArea
        '
        Me.B_AddArea.Location = New System.Drawing.Point(33, 56)
        Me.B_AddArea.Name = "B_AddArea"
        Me.B_AddArea.Size = New System.Drawing.Size(100, 23)
        Me.B_AddArea.TabIndex = 1
        Me.B_AddArea.Text = "新增区域"
        '
        'B_Choose
        '
        Me.B_Choose.Location = New System.Drawing.Point(33, 92)
        Me.B_Choose.Name = "B_Choose"
        Me.B_Choose.Size = New System.Drawing.Size(100, 23)
        Me.B_Choose.TabIndex = 2
        Me.B_Choose.Text = "选择"
        '
        'B_Exit
        '
        Me.B_Exit.Location = New System.Drawing.Point(33, 128)
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(100, 23)
        Me.B_Exit.TabIndex = 3
        Me.B_Exit.Text = "退出"
        '
        'CM_Depot
        '
        Me.CM_Depot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_Edit, Me.MI_AddSalver, Me.MI_Cargo})
        '
        'MI_Edit
        '
        Me.MI_Edit.Index = 0
        Me.MI_Edit.Text = "修改库位"
        '
        'MI_AddSalver
        '
        Me.MI_AddSalver.Index = 1
        Me.MI_AddSalver.Text = "新增货架/托盘"
        '
        'MI_Cargo
        '
        Me.MI_Cargo.Index = 2
        Me.MI_Cargo.Text = "查看货物"
        '
        'CM_Salver
        '
        Me.CM_Salver.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_EditSalver})
        '
        'MI_EditSalver
        '
        Me.MI_EditSalver.Index = 0
        Me.MI_EditSalver.Text = "修改货架/托盘"
        '
        'FormDepotAdm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FormDepotAdm"
        Me.Text = "储位可视化管理"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
