<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sysCtl2Gen
    Inherits MaterialSkin.Controls.MaterialForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。    
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sysCtl2Gen))
        Me.Button3 = New MaterialSkin.Controls.MaterialButton()
        Me.Button1 = New MaterialSkin.Controls.MaterialButton()
        Me.Button2 = New MaterialSkin.Controls.MaterialButton()
        Me.Button4 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard1 = New MaterialSkin.Controls.MaterialCard()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MaterialCard2 = New MaterialSkin.Controls.MaterialCard()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveOne = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton1 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard1.SuspendLayout()
        Me.MaterialCard2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.AutoSize = False
        Me.Button3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button3.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.Button3.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.Button3.Depth = 0
        Me.Button3.HighEmphasis = True
        Me.Button3.Icon = My.Resources.Resources.swap_vertical
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(32, 192)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button3.MouseState = MaterialSkin.MouseState.HOVER
        Me.Button3.Name = "Button3"
        Me.Button3.NoAccentTextColor = System.Drawing.Color.Empty
        Me.Button3.Size = New System.Drawing.Size(176, 36)
        Me.Button3.TabIndex = 118
        Me.Button3.Text = "恢复模式(Recovery)"
        Me.Button3.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.Button3.UseAccentColor = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = False
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.Button1.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.Button1.Depth = 0
        Me.Button1.HighEmphasis = True
        Me.Button1.Icon = My.Resources.Resources.power
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(32, 96)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button1.MouseState = MaterialSkin.MouseState.HOVER
        Me.Button1.Name = "Button1"
        Me.Button1.NoAccentTextColor = System.Drawing.Color.Empty
        Me.Button1.Size = New System.Drawing.Size(176, 36)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "关机(Poweroff)"
        Me.Button1.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.Button1.UseAccentColor = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = False
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.Button2.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.Button2.Depth = 0
        Me.Button2.HighEmphasis = True
        Me.Button2.Icon = My.Resources.Resources.flash
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(32, 240)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button2.MouseState = MaterialSkin.MouseState.HOVER
        Me.Button2.Name = "Button2"
        Me.Button2.NoAccentTextColor = System.Drawing.Color.Empty
        Me.Button2.Size = New System.Drawing.Size(176, 36)
        Me.Button2.TabIndex = 116
        Me.Button2.Text = "线刷模式(Fastboot)"
        Me.Button2.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.Button2.UseAccentColor = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = False
        Me.Button4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button4.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.Button4.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.Button4.Depth = 0
        Me.Button4.HighEmphasis = True
        Me.Button4.Icon = My.Resources.Resources.restore
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(32, 144)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button4.MouseState = MaterialSkin.MouseState.HOVER
        Me.Button4.Name = "Button4"
        Me.Button4.NoAccentTextColor = System.Drawing.Color.Empty
        Me.Button4.Size = New System.Drawing.Size(176, 36)
        Me.Button4.TabIndex = 115
        Me.Button4.Text = "重启(Reboot)"
        Me.Button4.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.Button4.UseAccentColor = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MaterialCard1
        '
        Me.MaterialCard1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard1.Controls.Add(Me.TextBox1)
        Me.MaterialCard1.Depth = 0
        Me.MaterialCard1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialCard1.Location = New System.Drawing.Point(232, 96)
        Me.MaterialCard1.Margin = New System.Windows.Forms.Padding(14)
        Me.MaterialCard1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard1.Name = "MaterialCard1"
        Me.MaterialCard1.Padding = New System.Windows.Forms.Padding(14)
        Me.MaterialCard1.Size = New System.Drawing.Size(336, 184)
        Me.MaterialCard1.TabIndex = 119
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(320, 168)
        Me.TextBox1.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(32, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 32)
        Me.Label13.TabIndex = 120
        Me.Label13.Text = "重启"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(224, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 32)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "发送字符"
        '
        'MaterialCard2
        '
        Me.MaterialCard2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard2.Controls.Add(Me.Label1)
        Me.MaterialCard2.Depth = 0
        Me.MaterialCard2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialCard2.Location = New System.Drawing.Point(32, 288)
        Me.MaterialCard2.Margin = New System.Windows.Forms.Padding(14)
        Me.MaterialCard2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard2.Name = "MaterialCard2"
        Me.MaterialCard2.Padding = New System.Windows.Forms.Padding(14)
        Me.MaterialCard2.Size = New System.Drawing.Size(384, 56)
        Me.MaterialCard2.TabIndex = 122
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 40)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "因安卓与简体中文Windows采用编码不同，导致不支持发送中文字符。仅支持英文、数字和符号"
        '
        'SaveOne
        '
        Me.SaveOne.AutoSize = False
        Me.SaveOne.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SaveOne.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SaveOne.Depth = 0
        Me.SaveOne.HighEmphasis = True
        Me.SaveOne.Icon = My.Resources.Resources.check
        Me.SaveOne.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveOne.Location = New System.Drawing.Point(424, 296)
        Me.SaveOne.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.SaveOne.MouseState = MaterialSkin.MouseState.HOVER
        Me.SaveOne.Name = "SaveOne"
        Me.SaveOne.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SaveOne.Size = New System.Drawing.Size(144, 36)
        Me.SaveOne.TabIndex = 49
        Me.SaveOne.Text = "确定"
        Me.SaveOne.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SaveOne.UseAccentColor = False
        Me.SaveOne.UseVisualStyleBackColor = True
        '
        'MaterialButton1
        '
        Me.MaterialButton1.AutoSize = False
        Me.MaterialButton1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MaterialButton1.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton1.Depth = 0
        Me.MaterialButton1.HighEmphasis = True
        Me.MaterialButton1.Icon = My.Resources.Resources.check
        Me.MaterialButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MaterialButton1.Location = New System.Drawing.Point(595, 419)
        Me.MaterialButton1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MaterialButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton1.Name = "MaterialButton1"
        Me.MaterialButton1.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton1.Size = New System.Drawing.Size(144, 36)
        Me.MaterialButton1.TabIndex = 46
        Me.MaterialButton1.Text = "确定"
        Me.MaterialButton1.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton1.UseAccentColor = False
        Me.MaterialButton1.UseVisualStyleBackColor = True
        '
        'sysCtl2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(624, 374)
        Me.Controls.Add(Me.MaterialButton1)
        Me.Controls.Add(Me.SaveOne)
        Me.Controls.Add(Me.MaterialCard2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.MaterialCard1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sysCtl2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "系统控制"
        Me.MaterialCard1.ResumeLayout(False)
        Me.MaterialCard1.PerformLayout()
        Me.MaterialCard2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button3 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents Button1 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents Button2 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents Button4 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MaterialCard1 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents MaterialCard2 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents Label1 As Label
    Friend WithEvents SaveOne As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MaterialButton1 As MaterialSkin.Controls.MaterialButton
End Class
