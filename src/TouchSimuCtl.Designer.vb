<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchSimuCtl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TouchSimuCtl))
        Me.TextBox10 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox7 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox1 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox4 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox3 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox6 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox5 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OperateType = New MaterialSkin.Controls.MaterialComboBox()
        Me.HideTouch = New MaterialSkin.Controls.MaterialButton()
        Me.ShowTouch = New MaterialSkin.Controls.MaterialButton()
        Me.SaveSwipe = New MaterialSkin.Controls.MaterialButton()
        Me.SaveOne = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'TextBox10
        '
        Me.TextBox10.AnimateReadOnly = False
        Me.TextBox10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox10.Depth = 0
        Me.TextBox10.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox10.HideSelection = True
        Me.TextBox10.Hint = "横坐标"
        Me.TextBox10.LeadingIcon = Nothing
        Me.TextBox10.Location = New System.Drawing.Point(32, 144)
        Me.TextBox10.MaxLength = 32767
        Me.TextBox10.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox10.PrefixSuffixText = Nothing
        Me.TextBox10.ReadOnly = False
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.SelectedText = ""
        Me.TextBox10.SelectionLength = 0
        Me.TextBox10.SelectionStart = 0
        Me.TextBox10.ShortcutsEnabled = True
        Me.TextBox10.Size = New System.Drawing.Size(112, 48)
        Me.TextBox10.TabIndex = 0
        Me.TextBox10.TabStop = False
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox10.TrailingIcon = Nothing
        Me.TextBox10.UseSystemPasswordChar = False
        '
        'TextBox7
        '
        Me.TextBox7.AnimateReadOnly = False
        Me.TextBox7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox7.Depth = 0
        Me.TextBox7.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox7.HideSelection = True
        Me.TextBox7.Hint = "纵坐标"
        Me.TextBox7.LeadingIcon = Nothing
        Me.TextBox7.Location = New System.Drawing.Point(160, 144)
        Me.TextBox7.MaxLength = 32767
        Me.TextBox7.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox7.PrefixSuffixText = Nothing
        Me.TextBox7.ReadOnly = False
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.SelectedText = ""
        Me.TextBox7.SelectionLength = 0
        Me.TextBox7.SelectionStart = 0
        Me.TextBox7.ShortcutsEnabled = True
        Me.TextBox7.Size = New System.Drawing.Size(112, 48)
        Me.TextBox7.TabIndex = 1
        Me.TextBox7.TabStop = False
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox7.TrailingIcon = Nothing
        Me.TextBox7.UseSystemPasswordChar = False
        '
        'TextBox1
        '
        Me.TextBox1.AnimateReadOnly = False
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox1.Depth = 0
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox1.HideSelection = True
        Me.TextBox1.Hint = "横坐标1"
        Me.TextBox1.LeadingIcon = Nothing
        Me.TextBox1.Location = New System.Drawing.Point(32, 264)
        Me.TextBox1.MaxLength = 32767
        Me.TextBox1.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox1.PrefixSuffixText = Nothing
        Me.TextBox1.ReadOnly = False
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.SelectedText = ""
        Me.TextBox1.SelectionLength = 0
        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.ShortcutsEnabled = True
        Me.TextBox1.Size = New System.Drawing.Size(112, 48)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox1.TrailingIcon = Nothing
        Me.TextBox1.UseSystemPasswordChar = False
        '
        'TextBox4
        '
        Me.TextBox4.AnimateReadOnly = False
        Me.TextBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox4.Depth = 0
        Me.TextBox4.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox4.HideSelection = True
        Me.TextBox4.Hint = "纵坐标1"
        Me.TextBox4.LeadingIcon = Nothing
        Me.TextBox4.Location = New System.Drawing.Point(160, 264)
        Me.TextBox4.MaxLength = 32767
        Me.TextBox4.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox4.PrefixSuffixText = Nothing
        Me.TextBox4.ReadOnly = False
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.SelectedText = ""
        Me.TextBox4.SelectionLength = 0
        Me.TextBox4.SelectionStart = 0
        Me.TextBox4.ShortcutsEnabled = True
        Me.TextBox4.Size = New System.Drawing.Size(112, 48)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox4.TrailingIcon = Nothing
        Me.TextBox4.UseSystemPasswordChar = False
        '
        'TextBox3
        '
        Me.TextBox3.AnimateReadOnly = False
        Me.TextBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox3.Depth = 0
        Me.TextBox3.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox3.HideSelection = True
        Me.TextBox3.Hint = "横坐标2"
        Me.TextBox3.LeadingIcon = Nothing
        Me.TextBox3.Location = New System.Drawing.Point(32, 328)
        Me.TextBox3.MaxLength = 32767
        Me.TextBox3.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox3.PrefixSuffixText = Nothing
        Me.TextBox3.ReadOnly = False
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.SelectedText = ""
        Me.TextBox3.SelectionLength = 0
        Me.TextBox3.SelectionStart = 0
        Me.TextBox3.ShortcutsEnabled = True
        Me.TextBox3.Size = New System.Drawing.Size(112, 48)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox3.TrailingIcon = Nothing
        Me.TextBox3.UseSystemPasswordChar = False
        '
        'TextBox2
        '
        Me.TextBox2.AnimateReadOnly = False
        Me.TextBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox2.Depth = 0
        Me.TextBox2.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox2.HideSelection = True
        Me.TextBox2.Hint = "纵坐标2"
        Me.TextBox2.LeadingIcon = Nothing
        Me.TextBox2.Location = New System.Drawing.Point(160, 328)
        Me.TextBox2.MaxLength = 32767
        Me.TextBox2.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox2.PrefixSuffixText = Nothing
        Me.TextBox2.ReadOnly = False
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.SelectedText = ""
        Me.TextBox2.SelectionLength = 0
        Me.TextBox2.SelectionStart = 0
        Me.TextBox2.ShortcutsEnabled = True
        Me.TextBox2.Size = New System.Drawing.Size(112, 48)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox2.TrailingIcon = Nothing
        Me.TextBox2.UseSystemPasswordChar = False
        '
        'TextBox6
        '
        Me.TextBox6.AnimateReadOnly = False
        Me.TextBox6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox6.Depth = 0
        Me.TextBox6.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox6.HideSelection = True
        Me.TextBox6.Hint = "延时"
        Me.TextBox6.LeadingIcon = Nothing
        Me.TextBox6.Location = New System.Drawing.Point(288, 144)
        Me.TextBox6.MaxLength = 32767
        Me.TextBox6.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox6.PrefixSuffixText = Nothing
        Me.TextBox6.ReadOnly = False
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.SelectedText = ""
        Me.TextBox6.SelectionLength = 0
        Me.TextBox6.SelectionStart = 0
        Me.TextBox6.ShortcutsEnabled = True
        Me.TextBox6.Size = New System.Drawing.Size(112, 48)
        Me.TextBox6.TabIndex = 2
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox6.TrailingIcon = Nothing
        Me.TextBox6.UseSystemPasswordChar = False
        '
        'TextBox5
        '
        Me.TextBox5.AnimateReadOnly = False
        Me.TextBox5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox5.Depth = 0
        Me.TextBox5.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox5.HideSelection = True
        Me.TextBox5.Hint = "延时"
        Me.TextBox5.LeadingIcon = Nothing
        Me.TextBox5.Location = New System.Drawing.Point(288, 328)
        Me.TextBox5.MaxLength = 32767
        Me.TextBox5.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox5.PrefixSuffixText = Nothing
        Me.TextBox5.ReadOnly = False
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.SelectedText = ""
        Me.TextBox5.SelectionLength = 0
        Me.TextBox5.SelectionStart = 0
        Me.TextBox5.ShortcutsEnabled = True
        Me.TextBox5.Size = New System.Drawing.Size(112, 48)
        Me.TextBox5.TabIndex = 7
        Me.TextBox5.TabStop = False
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox5.TrailingIcon = Nothing
        Me.TextBox5.UseSystemPasswordChar = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(32, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(208, 32)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "单击"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(32, 224)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(208, 32)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "滑动"
        '
        'OperateType
        '
        Me.OperateType.AutoResize = False
        Me.OperateType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OperateType.Depth = 0
        Me.OperateType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.OperateType.DropDownHeight = 174
        Me.OperateType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OperateType.DropDownWidth = 121
        Me.OperateType.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.OperateType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OperateType.FormattingEnabled = True
        Me.OperateType.Hint = "操作"
        Me.OperateType.IntegralHeight = False
        Me.OperateType.ItemHeight = 43
        Me.OperateType.Items.AddRange(New Object() {"点击", "长按"})
        Me.OperateType.Location = New System.Drawing.Point(32, 88)
        Me.OperateType.MaxDropDownItems = 4
        Me.OperateType.MouseState = MaterialSkin.MouseState.OUT
        Me.OperateType.Name = "OperateType"
        Me.OperateType.Size = New System.Drawing.Size(112, 49)
        Me.OperateType.StartIndex = 0
        Me.OperateType.TabIndex = 52
        '
        'HideTouch
        '
        Me.HideTouch.AutoSize = False
        Me.HideTouch.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.HideTouch.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.[Default]
        Me.HideTouch.Depth = 0
        Me.HideTouch.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HideTouch.HighEmphasis = True
        Me.HideTouch.Icon = My.Resources.Resources.ads_click_16dp_5F6368
        Me.HideTouch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HideTouch.Location = New System.Drawing.Point(392, 48)
        Me.HideTouch.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.HideTouch.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideTouch.Name = "HideTouch"
        Me.HideTouch.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideTouch.Size = New System.Drawing.Size(144, 36)
        Me.HideTouch.TabIndex = 54
        Me.HideTouch.Text = "关闭指针位置"
        Me.HideTouch.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideTouch.UseAccentColor = False
        Me.HideTouch.UseVisualStyleBackColor = True
        '
        'ShowTouch
        '
        Me.ShowTouch.AutoSize = False
        Me.ShowTouch.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ShowTouch.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.[Default]
        Me.ShowTouch.Depth = 0
        Me.ShowTouch.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ShowTouch.HighEmphasis = True
        Me.ShowTouch.Icon = My.Resources.Resources.ads_click_16dp_5F6368
        Me.ShowTouch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ShowTouch.Location = New System.Drawing.Point(232, 48)
        Me.ShowTouch.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ShowTouch.MouseState = MaterialSkin.MouseState.HOVER
        Me.ShowTouch.Name = "ShowTouch"
        Me.ShowTouch.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ShowTouch.Size = New System.Drawing.Size(144, 36)
        Me.ShowTouch.TabIndex = 53
        Me.ShowTouch.Text = "显示指针位置"
        Me.ShowTouch.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ShowTouch.UseAccentColor = False
        Me.ShowTouch.UseVisualStyleBackColor = True
        '
        'SaveSwipe
        '
        Me.SaveSwipe.AutoSize = False
        Me.SaveSwipe.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SaveSwipe.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.[Default]
        Me.SaveSwipe.Depth = 0
        Me.SaveSwipe.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SaveSwipe.HighEmphasis = True
        Me.SaveSwipe.Icon = My.Resources.Resources.check
        Me.SaveSwipe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveSwipe.Location = New System.Drawing.Point(416, 336)
        Me.SaveSwipe.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.SaveSwipe.MouseState = MaterialSkin.MouseState.HOVER
        Me.SaveSwipe.Name = "SaveSwipe"
        Me.SaveSwipe.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SaveSwipe.Size = New System.Drawing.Size(112, 36)
        Me.SaveSwipe.TabIndex = 49
        Me.SaveSwipe.Text = "确定"
        Me.SaveSwipe.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SaveSwipe.UseAccentColor = False
        Me.SaveSwipe.UseVisualStyleBackColor = True
        '
        'SaveOne
        '
        Me.SaveOne.AutoSize = False
        Me.SaveOne.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SaveOne.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.[Default]
        Me.SaveOne.Depth = 0
        Me.SaveOne.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SaveOne.HighEmphasis = True
        Me.SaveOne.Icon = My.Resources.Resources.check
        Me.SaveOne.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveOne.Location = New System.Drawing.Point(416, 152)
        Me.SaveOne.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.SaveOne.MouseState = MaterialSkin.MouseState.HOVER
        Me.SaveOne.Name = "SaveOne"
        Me.SaveOne.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SaveOne.Size = New System.Drawing.Size(112, 36)
        Me.SaveOne.TabIndex = 48
        Me.SaveOne.Text = "确定"
        Me.SaveOne.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SaveOne.UseAccentColor = False
        Me.SaveOne.UseVisualStyleBackColor = True
        '
        'TouchSimuCtl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(578, 451)
        Me.Controls.Add(Me.HideTouch)
        Me.Controls.Add(Me.ShowTouch)
        Me.Controls.Add(Me.OperateType)
        Me.Controls.Add(Me.SaveSwipe)
        Me.Controls.Add(Me.SaveOne)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TouchSimuCtl"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "触摸模拟"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBox10 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox7 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox1 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox4 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox3 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox2 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox6 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox5 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SaveOne As MaterialSkin.Controls.MaterialButton
    Friend WithEvents SaveSwipe As MaterialSkin.Controls.MaterialButton
    Friend WithEvents OperateType As MaterialSkin.Controls.MaterialComboBox
    Friend WithEvents ShowTouch As MaterialSkin.Controls.MaterialButton
    Friend WithEvents HideTouch As MaterialSkin.Controls.MaterialButton
End Class
