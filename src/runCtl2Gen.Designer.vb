<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class runCtl2Gen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(runCtl2Gen))
        Me.LoopOK = New MaterialSkin.Controls.MaterialButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox1 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.DelayOK = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialTextBox21 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.SuspendLayout()
        '
        'LoopOK
        '
        Me.LoopOK.AutoSize = False
        Me.LoopOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LoopOK.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.[Default]
        Me.LoopOK.Depth = 0
        Me.LoopOK.HighEmphasis = True
        Me.LoopOK.Icon = My.Resources.Resources.check
        Me.LoopOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LoopOK.Location = New System.Drawing.Point(312, 224)
        Me.LoopOK.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.LoopOK.MouseState = MaterialSkin.MouseState.HOVER
        Me.LoopOK.Name = "LoopOK"
        Me.LoopOK.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LoopOK.Size = New System.Drawing.Size(112, 36)
        Me.LoopOK.TabIndex = 56
        Me.LoopOK.Text = "确定"
        Me.LoopOK.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LoopOK.UseAccentColor = False
        Me.LoopOK.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(32, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(208, 48)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "延时"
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
        Me.TextBox2.Hint = "循环次数"
        Me.TextBox2.LeadingIcon = Nothing
        Me.TextBox2.Location = New System.Drawing.Point(168, 216)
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
        Me.TextBox2.TabIndex = 54
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox2.TrailingIcon = Nothing
        Me.TextBox2.UseSystemPasswordChar = False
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
        Me.TextBox1.Hint = "变量名"
        Me.TextBox1.LeadingIcon = Nothing
        Me.TextBox1.Location = New System.Drawing.Point(32, 216)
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
        Me.TextBox1.TabIndex = 52
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "n"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox1.TrailingIcon = Nothing
        Me.TextBox1.UseSystemPasswordChar = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(32, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 40)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "循环"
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
        Me.TextBox6.Location = New System.Drawing.Point(32, 88)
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
        Me.TextBox6.TabIndex = 58
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox6.TrailingIcon = Nothing
        Me.TextBox6.UseSystemPasswordChar = False
        '
        'DelayOK
        '
        Me.DelayOK.AutoSize = False
        Me.DelayOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DelayOK.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.[Default]
        Me.DelayOK.Depth = 0
        Me.DelayOK.HighEmphasis = True
        Me.DelayOK.Icon = My.Resources.Resources.check
        Me.DelayOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DelayOK.Location = New System.Drawing.Point(160, 96)
        Me.DelayOK.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.DelayOK.MouseState = MaterialSkin.MouseState.HOVER
        Me.DelayOK.Name = "DelayOK"
        Me.DelayOK.NoAccentTextColor = System.Drawing.Color.Empty
        Me.DelayOK.Size = New System.Drawing.Size(112, 36)
        Me.DelayOK.TabIndex = 59
        Me.DelayOK.Text = "确定"
        Me.DelayOK.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.DelayOK.UseAccentColor = False
        Me.DelayOK.UseVisualStyleBackColor = True
        '
        'MaterialTextBox21
        '
        Me.MaterialTextBox21.AnimateReadOnly = False
        Me.MaterialTextBox21.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.MaterialTextBox21.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.MaterialTextBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MaterialTextBox21.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MaterialTextBox21.Depth = 0
        Me.MaterialTextBox21.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.MaterialTextBox21.HideSelection = True
        Me.MaterialTextBox21.Hint = "变量名"
        Me.MaterialTextBox21.LeadingIcon = Nothing
        Me.MaterialTextBox21.Location = New System.Drawing.Point(1352, 848)
        Me.MaterialTextBox21.MaxLength = 32767
        Me.MaterialTextBox21.MouseState = MaterialSkin.MouseState.OUT
        Me.MaterialTextBox21.Name = "MaterialTextBox21"
        Me.MaterialTextBox21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MaterialTextBox21.PrefixSuffixText = Nothing
        Me.MaterialTextBox21.ReadOnly = False
        Me.MaterialTextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialTextBox21.SelectedText = ""
        Me.MaterialTextBox21.SelectionLength = 0
        Me.MaterialTextBox21.SelectionStart = 0
        Me.MaterialTextBox21.ShortcutsEnabled = True
        Me.MaterialTextBox21.Size = New System.Drawing.Size(112, 48)
        Me.MaterialTextBox21.TabIndex = 51
        Me.MaterialTextBox21.TabStop = False
        Me.MaterialTextBox21.Text = "n"
        Me.MaterialTextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.MaterialTextBox21.TrailingIcon = Nothing
        Me.MaterialTextBox21.UseSystemPasswordChar = False
        '
        'runCtl2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(478, 370)
        Me.Controls.Add(Me.MaterialTextBox21)
        Me.Controls.Add(Me.DelayOK)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LoopOK)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "runCtl2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "运行控制"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LoopOK As MaterialSkin.Controls.MaterialButton
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBox2 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox1 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox6 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents DelayOK As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MaterialTextBox21 As MaterialSkin.Controls.MaterialTextBox2
End Class
