Partial Class FormDetail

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

    Friend WithEvents DG As MyControl.myDataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_GoodsNo As System.Windows.Forms.Label
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DG = New MyControl.myDataGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_GoodsNo = New System.Windows.Forms.Label
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AlternatingBackColor = System.Drawing.Color.White
        Me.DG.BackColor = System.Drawing.Color.White
        Me.DG.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DG.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.CaptionForeColor = System.Drawing.Color.Black
        Me.DG.CaptionVisible = False
        Me.DG.DataMember = ""
        Me.DG.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DG.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG.Location = New System.Drawing.Point(5, 23)
        Me.DG.Name = "DG"
        Me.DG.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.ReadOnly = True
        Me.DG.SelectionForeColor = System.Drawing.Color.White
        Me.DG.Size = New System.Drawing.Size(477, 283)
        Me.DG.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "双击选择要出库的货物"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(136, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 8)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'T_GoodsNo
        '
        Me.T_GoodsNo.Location = New System.Drawing.Point(192, 4)
        Me.T_GoodsNo.Name = "T_GoodsNo"
        Me.T_GoodsNo.Size = New System.Drawing.Size(80, 8)
        Me.T_GoodsNo.TabIndex = 26
        Me.T_GoodsNo.Visible = False
        '
        'FormDetail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(488, 309)
        Me.Controls.Add(Me.T_GoodsNo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG)
        Me.Name = "FormDetail"
        Me.Text = "货物信息"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
