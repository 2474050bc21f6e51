Partial Public Class FormSearch

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RInTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RInTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B_Person As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_Person = New DevExpress.XtraEditors.ButtonEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.InTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.RInTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.RInDate2 = New DevExpress.XtraEditors.DateEdit
        Me.RInTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.RInDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_Person)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InTime2)
        Me.GroupBox1.Controls.Add(Me.InDate2)
        Me.GroupBox1.Controls.Add(Me.InTime1)
        Me.GroupBox1.Controls.Add(Me.InDate1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RInTime2)
        Me.GroupBox1.Controls.Add(Me.RInDate2)
        Me.GroupBox1.Controls.Add(Me.RInTime1)
        Me.GroupBox1.Controls.Add(Me.RInDate1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 106)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'B_Person
        '
        Me.B_Person.EditValue = ""
        Me.B_Person.Location = New System.Drawing.Point(278, 32)
        Me.B_Person.Name = "B_Person"
        Me.B_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Person.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Person.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Person.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Person.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Person.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Person.Size = New System.Drawing.Size(106, 21)
        Me.B_Person.TabIndex = 361
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(216, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 16)
        Me.Label21.TabIndex = 363
        Me.Label21.Text = "销 售 人："
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(64, 32)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(152, 21)
        Me.B_Customer.TabIndex = 360
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 16)
        Me.Label8.TabIndex = 362
        Me.Label8.Text = "货主名称："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(216, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 358
        Me.Label2.Text = "到"
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(314, 54)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(70, 21)
        Me.InTime2.TabIndex = 12
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(232, 54)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 11
        '
        'InTime1
        '
        Me.InTime1.EditValue = New Date(CType(0, Long))
        Me.InTime1.Location = New System.Drawing.Point(146, 54)
        Me.InTime1.Name = "InTime1"
        Me.InTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime1.Properties.UseCtrlIncrement = False
        Me.InTime1.Size = New System.Drawing.Size(70, 21)
        Me.InTime1.TabIndex = 10
        '
        'InDate1
        '
        Me.InDate1.EditValue = ""
        Me.InDate1.Location = New System.Drawing.Point(64, 54)
        Me.InDate1.Name = "InDate1"
        Me.InDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate1.Size = New System.Drawing.Size(84, 21)
        Me.InDate1.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(4, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 355
        Me.Label3.Text = "录入时间："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(216, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "到"
        '
        'RInTime2
        '
        Me.RInTime2.EditValue = New Date(CType(0, Long))
        Me.RInTime2.Location = New System.Drawing.Point(314, 76)
        Me.RInTime2.Name = "RInTime2"
        Me.RInTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.RInTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInTime2.Properties.UseCtrlIncrement = False
        Me.RInTime2.Size = New System.Drawing.Size(70, 21)
        Me.RInTime2.TabIndex = 16
        '
        'RInDate2
        '
        Me.RInDate2.EditValue = ""
        Me.RInDate2.Location = New System.Drawing.Point(232, 76)
        Me.RInDate2.Name = "RInDate2"
        Me.RInDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RInDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInDate2.Size = New System.Drawing.Size(84, 21)
        Me.RInDate2.TabIndex = 15
        '
        'RInTime1
        '
        Me.RInTime1.EditValue = New Date(CType(0, Long))
        Me.RInTime1.Location = New System.Drawing.Point(146, 76)
        Me.RInTime1.Name = "RInTime1"
        Me.RInTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.RInTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInTime1.Properties.UseCtrlIncrement = False
        Me.RInTime1.Size = New System.Drawing.Size(70, 21)
        Me.RInTime1.TabIndex = 14
        '
        'RInDate1
        '
        Me.RInDate1.EditValue = ""
        Me.RInDate1.Location = New System.Drawing.Point(64, 76)
        Me.RInDate1.Name = "RInDate1"
        Me.RInDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RInDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInDate1.Size = New System.Drawing.Size(84, 21)
        Me.RInDate1.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(4, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "预订入库："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(64, 10)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(152, 21)
        Me.T_OrderNo.TabIndex = 1
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(278, 10)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Size = New System.Drawing.Size(106, 21)
        Me.T_billno.TabIndex = 3
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(216, 17)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "委 托 号："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 16)
        Me.时间控件.TabIndex = 180
        Me.时间控件.Text = "订 单 号："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(388, 38)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(248, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 19
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(168, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 18
        Me.B_Clear.Text = "清除"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(88, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 17
        Me.B_Search.Text = "查询"
        '
        'FormSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(400, 140)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormSearch"
        Me.Text = "条件查询"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
