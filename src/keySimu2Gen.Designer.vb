<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class keySimu2Gen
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(keySimu2Gen))
        Me.MuteBtn = New MaterialSkin.Controls.MaterialButton()
        Me.SCBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MulBtn = New MaterialSkin.Controls.MaterialButton()
        Me.LSBtn = New MaterialSkin.Controls.MaterialButton()
        Me.BackBtn = New MaterialSkin.Controls.MaterialButton()
        Me.HomeBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton1 = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'MuteBtn
        '
        Me.MuteBtn.AutoSize = False
        Me.MuteBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MuteBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MuteBtn.Depth = 0
        Me.MuteBtn.HighEmphasis = True
        Me.MuteBtn.Icon = My.Resources.Resources.volume_off
        Me.MuteBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MuteBtn.Location = New System.Drawing.Point(280, 112)
        Me.MuteBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MuteBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.MuteBtn.Name = "MuteBtn"
        Me.MuteBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MuteBtn.Size = New System.Drawing.Size(112, 36)
        Me.MuteBtn.TabIndex = 131
        Me.MuteBtn.Text = "静音"
        Me.MuteBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MuteBtn.UseAccentColor = False
        Me.MuteBtn.UseVisualStyleBackColor = True
        '
        'SCBtn
        '
        Me.SCBtn.AutoSize = False
        Me.SCBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SCBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SCBtn.Depth = 0
        Me.SCBtn.HighEmphasis = True
        Me.SCBtn.Icon = My.Resources.Resources.cellphone_screenshot
        Me.SCBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SCBtn.Location = New System.Drawing.Point(160, 112)
        Me.SCBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.SCBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.SCBtn.Name = "SCBtn"
        Me.SCBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SCBtn.Size = New System.Drawing.Size(112, 36)
        Me.SCBtn.TabIndex = 130
        Me.SCBtn.Text = "截屏"
        Me.SCBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SCBtn.UseAccentColor = False
        Me.SCBtn.UseVisualStyleBackColor = True
        '
        'MulBtn
        '
        Me.MulBtn.AutoSize = False
        Me.MulBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MulBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MulBtn.Depth = 0
        Me.MulBtn.HighEmphasis = True
        Me.MulBtn.Icon = My.Resources.Resources.crop_square
        Me.MulBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MulBtn.Location = New System.Drawing.Point(280, 64)
        Me.MulBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MulBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.MulBtn.Name = "MulBtn"
        Me.MulBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MulBtn.Size = New System.Drawing.Size(112, 36)
        Me.MulBtn.TabIndex = 127
        Me.MulBtn.Text = "多任务"
        Me.MulBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MulBtn.UseAccentColor = False
        Me.MulBtn.UseVisualStyleBackColor = True
        '
        'LSBtn
        '
        Me.LSBtn.AutoSize = False
        Me.LSBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LSBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.LSBtn.Depth = 0
        Me.LSBtn.HighEmphasis = True
        Me.LSBtn.Icon = My.Resources.Resources.lock_outline
        Me.LSBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LSBtn.Location = New System.Drawing.Point(40, 112)
        Me.LSBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.LSBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.LSBtn.Name = "LSBtn"
        Me.LSBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LSBtn.Size = New System.Drawing.Size(112, 36)
        Me.LSBtn.TabIndex = 126
        Me.LSBtn.Text = "锁屏"
        Me.LSBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LSBtn.UseAccentColor = False
        Me.LSBtn.UseVisualStyleBackColor = True
        '
        'BackBtn
        '
        Me.BackBtn.AutoSize = False
        Me.BackBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BackBtn.Depth = 0
        Me.BackBtn.HighEmphasis = True
        Me.BackBtn.Icon = My.Resources.Resources.triangle_outline2
        Me.BackBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BackBtn.Location = New System.Drawing.Point(160, 64)
        Me.BackBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.BackBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BackBtn.Size = New System.Drawing.Size(112, 36)
        Me.BackBtn.TabIndex = 125
        Me.BackBtn.Text = "返回"
        Me.BackBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BackBtn.UseAccentColor = False
        Me.BackBtn.UseVisualStyleBackColor = True
        '
        'HomeBtn
        '
        Me.HomeBtn.AutoSize = False
        Me.HomeBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.HomeBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HomeBtn.Depth = 0
        Me.HomeBtn.HighEmphasis = True
        Me.HomeBtn.Icon = My.Resources.Resources.checkbox_blank_circle_outline
        Me.HomeBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HomeBtn.Location = New System.Drawing.Point(40, 64)
        Me.HomeBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.HomeBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HomeBtn.Size = New System.Drawing.Size(112, 36)
        Me.HomeBtn.TabIndex = 124
        Me.HomeBtn.Text = "主页"
        Me.HomeBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HomeBtn.UseAccentColor = False
        Me.HomeBtn.UseVisualStyleBackColor = True
        '
        'MaterialButton1
        '
        Me.MaterialButton1.AutoSize = False
        Me.MaterialButton1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MaterialButton1.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton1.Depth = 0
        Me.MaterialButton1.HighEmphasis = True
        Me.MaterialButton1.Icon = My.Resources.Resources.volume_off
        Me.MaterialButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MaterialButton1.Location = New System.Drawing.Point(428, 238)
        Me.MaterialButton1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MaterialButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton1.Name = "MaterialButton1"
        Me.MaterialButton1.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton1.Size = New System.Drawing.Size(112, 36)
        Me.MaterialButton1.TabIndex = 123
        Me.MaterialButton1.Text = "静音"
        Me.MaterialButton1.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton1.UseAccentColor = False
        Me.MaterialButton1.UseVisualStyleBackColor = True
        '
        'keySimu2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(450, 236)
        Me.Controls.Add(Me.MaterialButton1)
        Me.Controls.Add(Me.MuteBtn)
        Me.Controls.Add(Me.SCBtn)
        Me.Controls.Add(Me.MulBtn)
        Me.Controls.Add(Me.LSBtn)
        Me.Controls.Add(Me.BackBtn)
        Me.Controls.Add(Me.HomeBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "keySimu2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "按键模拟"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MuteBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents SCBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MulBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents LSBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents BackBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents HomeBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MaterialButton1 As MaterialSkin.Controls.MaterialButton
End Class
