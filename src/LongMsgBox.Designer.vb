<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LongMsgBox
    Inherits MaterialSkin.Controls.MaterialForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是窗体设计器所必需的
    '可以使用窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LongMsgBox))
        Me.MaterialButton1 = New MaterialSkin.Controls.MaterialButton()
        Me.CloseBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard2 = New MaterialSkin.Controls.MaterialCard()
        Me.LoadData = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialCard2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MaterialButton1
        '
        Me.MaterialButton1.AutoSize = False
        Me.MaterialButton1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MaterialButton1.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton1.Depth = 0
        Me.MaterialButton1.HighEmphasis = True
        Me.MaterialButton1.Icon = Global.搞机工具箱.My.Resources.Resources.eraser
        Me.MaterialButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MaterialButton1.Location = New System.Drawing.Point(584, 496)
        Me.MaterialButton1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MaterialButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton1.Name = "MaterialButton1"
        Me.MaterialButton1.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton1.Size = New System.Drawing.Size(128, 36)
        Me.MaterialButton1.TabIndex = 2
        Me.MaterialButton1.Text = "清除数据"
        Me.MaterialButton1.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton1.UseAccentColor = False
        Me.MaterialButton1.UseVisualStyleBackColor = True
        '
        'CloseBtn
        '
        Me.CloseBtn.AutoSize = False
        Me.CloseBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CloseBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.CloseBtn.Depth = 0
        Me.CloseBtn.HighEmphasis = True
        Me.CloseBtn.Icon = Global.搞机工具箱.My.Resources.Resources.window_close
        Me.CloseBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CloseBtn.Location = New System.Drawing.Point(352, 504)
        Me.CloseBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.CloseBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.CloseBtn.Size = New System.Drawing.Size(120, 32)
        Me.CloseBtn.TabIndex = 6
        Me.CloseBtn.Text = "关闭"
        Me.CloseBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.CloseBtn.UseAccentColor = False
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'MaterialCard2
        '
        Me.MaterialCard2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard2.Controls.Add(Me.LoadData)
        Me.MaterialCard2.Depth = 0
        Me.MaterialCard2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialCard2.Location = New System.Drawing.Point(0, 24)
        Me.MaterialCard2.Margin = New System.Windows.Forms.Padding(14)
        Me.MaterialCard2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard2.Name = "MaterialCard2"
        Me.MaterialCard2.Padding = New System.Windows.Forms.Padding(14)
        Me.MaterialCard2.Size = New System.Drawing.Size(352, 432)
        Me.MaterialCard2.TabIndex = 69
        '
        'LoadData
        '
        Me.LoadData.Depth = 0
        Me.LoadData.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.LoadData.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.LoadData.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LoadData.Location = New System.Drawing.Point(32, 8)
        Me.LoadData.MouseState = MaterialSkin.MouseState.HOVER
        Me.LoadData.Name = "LoadData"
        Me.LoadData.Size = New System.Drawing.Size(248, 384)
        Me.LoadData.TabIndex = 159
        '
        'LongMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(411, 475)
        Me.Controls.Add(Me.MaterialCard2)
        Me.Controls.Add(Me.MaterialButton1)
        Me.Controls.Add(Me.CloseBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LongMsgBox"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "提示"
        Me.MaterialCard2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CloseBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MaterialButton1 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MaterialCard2 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents LoadData As MaterialSkin.Controls.MaterialLabel
End Class
