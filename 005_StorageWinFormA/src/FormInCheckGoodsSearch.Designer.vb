Partial Class FormInCheckGoodsSearch
    Inherits StorageCommonA.FormCss
#Region " Windows 窗体设计器生成的代码 "

	'窗体重写 Dispose，以清理组件列表。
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_ProducePlace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_Mode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_Color As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_Weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Type As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Accountno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents B_GoodsType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_Packaging As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsNo As DevExpress.XtraEditors.TextEdit
#End Region
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.T_Weight = New DevExpress.XtraEditors.TextEdit()
        Me.T_Packaging = New DevExpress.XtraEditors.TextEdit()
        Me.B_GoodsType = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_ProducePlace = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Mode = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Color = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Type = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Accountno = New DevExpress.XtraEditors.TextEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Vol = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_GoodsNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_Weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Packaging.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ProducePlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Mode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Accountno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_Vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_GoodsNo)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_Weight)
        Me.GroupBox1.Controls.Add(Me.T_Packaging)
        Me.GroupBox1.Controls.Add(Me.B_GoodsType)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_ProducePlace)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.T_Mode)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_Color)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_Amount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.T_Type)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_Accountno)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 103)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'T_Weight
        '
        Me.T_Weight.EditValue = ""
        Me.T_Weight.Location = New System.Drawing.Point(344, 32)
        Me.T_Weight.Name = "T_Weight"
        Me.T_Weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Weight.Size = New System.Drawing.Size(78, 21)
        Me.T_Weight.TabIndex = 5
        '
        'T_Packaging
        '
        Me.T_Packaging.EditValue = ""
        Me.T_Packaging.Location = New System.Drawing.Point(64, 76)
        Me.T_Packaging.Name = "T_Packaging"
        Me.T_Packaging.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Packaging.Size = New System.Drawing.Size(90, 21)
        Me.T_Packaging.TabIndex = 9
        '
        'B_GoodsType
        '
        Me.B_GoodsType.EditValue = ""
        Me.B_GoodsType.Location = New System.Drawing.Point(64, 32)
        Me.B_GoodsType.Name = "B_GoodsType"
        Me.B_GoodsType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_GoodsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_GoodsType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_GoodsType.Size = New System.Drawing.Size(90, 21)
        Me.B_GoodsType.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(4, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 235
        Me.Label15.Text = "货物分类："
        '
        'T_ProducePlace
        '
        Me.T_ProducePlace.EditValue = ""
        Me.T_ProducePlace.Location = New System.Drawing.Point(216, 54)
        Me.T_ProducePlace.Name = "T_ProducePlace"
        Me.T_ProducePlace.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_ProducePlace.Size = New System.Drawing.Size(90, 21)
        Me.T_ProducePlace.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(156, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 223
        Me.Label9.Text = "产    地："
        '
        'T_Mode
        '
        Me.T_Mode.EditValue = ""
        Me.T_Mode.Location = New System.Drawing.Point(64, 54)
        Me.T_Mode.Name = "T_Mode"
        Me.T_Mode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Mode.Size = New System.Drawing.Size(90, 21)
        Me.T_Mode.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(4, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "样    式："
        '
        'T_Color
        '
        Me.T_Color.EditValue = ""
        Me.T_Color.Location = New System.Drawing.Point(216, 76)
        Me.T_Color.Name = "T_Color"
        Me.T_Color.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Color.Size = New System.Drawing.Size(90, 21)
        Me.T_Color.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(156, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 219
        Me.Label11.Text = "颜    色："
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(308, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 16)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "重量："
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(344, 10)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(78, 21)
        Me.T_Amount.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(307, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 213
        Me.Label6.Text = "件数："
        '
        'T_Type
        '
        Me.T_Type.EditValue = ""
        Me.T_Type.Location = New System.Drawing.Point(344, 76)
        Me.T_Type.Name = "T_Type"
        Me.T_Type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Type.Size = New System.Drawing.Size(78, 21)
        Me.T_Type.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(308, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 211
        Me.Label5.Text = "型号："
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 209
        Me.Label4.Text = "包装方式："
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(216, 32)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(90, 21)
        Me.T_GoodsName.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(156, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 207
        Me.Label3.Text = "货物名称："
        '
        'T_Accountno
        '
        Me.T_Accountno.EditValue = ""
        Me.T_Accountno.Location = New System.Drawing.Point(64, 10)
        Me.T_Accountno.Name = "T_Accountno"
        Me.T_Accountno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Accountno.Size = New System.Drawing.Size(90, 21)
        Me.T_Accountno.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(4, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 201
        Me.Label38.Text = "订 单 号："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(444, 36)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(200, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 17
        Me.B_Clear.Text = "清除"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(288, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 18
        Me.B_Exit.Text = "退出"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(104, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 16
        Me.B_Search.Text = "查询"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(426, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 16)
        Me.Label2.TabIndex = 344
        Me.Label2.Text = "m3"
        '
        'T_Vol
        '
        Me.T_Vol.EditValue = ""
        Me.T_Vol.Location = New System.Drawing.Point(348, 54)
        Me.T_Vol.Name = "T_Vol"
        Me.T_Vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Vol.Size = New System.Drawing.Size(78, 21)
        Me.T_Vol.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(312, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 342
        Me.Label1.Text = "体积："
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(427, 38)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 16)
        Me.Label19.TabIndex = 345
        Me.Label19.Text = "kg"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(426, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 16)
        Me.Label18.TabIndex = 363
        Me.Label18.Text = "件"
        '
        'T_GoodsNo
        '
        Me.T_GoodsNo.EditValue = ""
        Me.T_GoodsNo.Location = New System.Drawing.Point(216, 10)
        Me.T_GoodsNo.Name = "T_GoodsNo"
        Me.T_GoodsNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsNo.Size = New System.Drawing.Size(90, 21)
        Me.T_GoodsNo.TabIndex = 236
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(156, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 237
        Me.Label12.Text = "货物编号："
        '
        'FormInCheckGoodsSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(451, 135)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Vol)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormInCheckGoodsSearch"
        Me.Text = "入库检验货物查询"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_Weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Packaging.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ProducePlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Mode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Accountno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_Vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
