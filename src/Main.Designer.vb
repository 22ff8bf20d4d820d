Partial Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MaterialTabControl1 = New MaterialSkin.Controls.MaterialTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel2 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel1 = New MaterialSkin.Controls.MaterialLabel()
        Me.ConnText = New MaterialSkin.Controls.MaterialLabel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.FBDBtn = New MaterialSkin.Controls.MaterialButton()
        Me.LANDebug = New MaterialSkin.Controls.MaterialButton()
        Me.RefreshDevices = New MaterialSkin.Controls.MaterialButton()
        Me.ConnDevice = New MaterialSkin.Controls.MaterialComboBox()
        Me.DownBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton5 = New MaterialSkin.Controls.MaterialButton()
        Me.RecBtn = New MaterialSkin.Controls.MaterialButton()
        Me.PowerBtn = New MaterialSkin.Controls.MaterialButton()
        Me.FBBtn = New MaterialSkin.Controls.MaterialButton()
        Me.RebootBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard3 = New MaterialSkin.Controls.MaterialCard()
        Me.cpu11Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu10Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu9Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu8Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu7Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu6Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu5Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu4Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu3Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu2Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu1Data = New MaterialSkin.Controls.MaterialLabel()
        Me.cpu0Data = New MaterialSkin.Controls.MaterialLabel()
        Me.batLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.startuplabel = New MaterialSkin.Controls.MaterialLabel()
        Me.buildLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.resoLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.socLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.romLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.linuxLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.archLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.serialLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.androidLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.odmLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.modelLabel = New MaterialSkin.Controls.MaterialLabel()
        Me.brandlabel = New MaterialSkin.Controls.MaterialLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel5 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel4 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel3 = New MaterialSkin.Controls.MaterialLabel()
        Me.PhbUniApk = New MaterialSkin.Controls.MaterialButton()
        Me.LogInfo = New MaterialSkin.Controls.MaterialButton()
        Me.ChooseAll = New MaterialSkin.Controls.MaterialSwitch()
        Me.bt = New MaterialSkin.Controls.MaterialCheckbox()
        Me.one = New MaterialSkin.Controls.MaterialCheckbox()
        Me.pay = New MaterialSkin.Controls.MaterialCheckbox()
        Me.ytb = New MaterialSkin.Controls.MaterialCheckbox()
        Me.dy = New MaterialSkin.Controls.MaterialCheckbox()
        Me.dri = New MaterialSkin.Controls.MaterialCheckbox()
        Me.duo = New MaterialSkin.Controls.MaterialCheckbox()
        Me.gb = New MaterialSkin.Controls.MaterialCheckbox()
        Me.chm = New MaterialSkin.Controls.MaterialCheckbox()
        Me.yy = New MaterialSkin.Controls.MaterialCheckbox()
        Me.map = New MaterialSkin.Controls.MaterialCheckbox()
        Me.xc = New MaterialSkin.Controls.MaterialCheckbox()
        Me.sousuo = New MaterialSkin.Controls.MaterialCheckbox()
        Me.gsf = New MaterialSkin.Controls.MaterialCheckbox()
        Me.bk = New MaterialSkin.Controls.MaterialCheckbox()
        Me.yx = New MaterialSkin.Controls.MaterialCheckbox()
        Me.gms = New MaterialSkin.Controls.MaterialCheckbox()
        Me.store = New MaterialSkin.Controls.MaterialCheckbox()
        Me.AutoFillPkg = New MaterialSkin.Controls.MaterialSwitch()
        Me.act = New MaterialSkin.Controls.MaterialTextBox2()
        Me.pkg2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.pkg = New MaterialSkin.Controls.MaterialTextBox2()
        Me.BanPkg = New MaterialSkin.Controls.MaterialButton()
        Me.SedFile = New MaterialSkin.Controls.MaterialButton()
        Me.InsPkg = New MaterialSkin.Controls.MaterialButton()
        Me.EnableAll = New MaterialSkin.Controls.MaterialButton()
        Me.DisableAll = New MaterialSkin.Controls.MaterialButton()
        Me.InfoApk = New MaterialSkin.Controls.MaterialButton()
        Me.FCApk = New MaterialSkin.Controls.MaterialButton()
        Me.ExtApk = New MaterialSkin.Controls.MaterialButton()
        Me.OpenApk = New MaterialSkin.Controls.MaterialButton()
        Me.WipeApk = New MaterialSkin.Controls.MaterialButton()
        Me.UniApk = New MaterialSkin.Controls.MaterialButton()
        Me.KeepDataApk = New MaterialSkin.Controls.MaterialButton()
        Me.EnablePkg = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton1 = New MaterialSkin.Controls.MaterialButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DensNow = New MaterialSkin.Controls.MaterialLabel()
        Me.ResoNow = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel10 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel9 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel8 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel7 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel6 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.MuteBtn = New MaterialSkin.Controls.MaterialButton()
        Me.SCBtn = New MaterialSkin.Controls.MaterialButton()
        Me.VolPBtn = New MaterialSkin.Controls.MaterialButton()
        Me.VolMBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MulBtn = New MaterialSkin.Controls.MaterialButton()
        Me.LSBtn = New MaterialSkin.Controls.MaterialButton()
        Me.BackBtn = New MaterialSkin.Controls.MaterialButton()
        Me.HomeBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialComboBox1 = New MaterialSkin.Controls.MaterialComboBox()
        Me.ChangeDens = New MaterialSkin.Controls.MaterialButton()
        Me.RestoreDens = New MaterialSkin.Controls.MaterialButton()
        Me.ChangeReso = New MaterialSkin.Controls.MaterialButton()
        Me.RestoreReso = New MaterialSkin.Controls.MaterialButton()
        Me.DensType = New MaterialSkin.Controls.MaterialComboBox()
        Me.DensNum = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ResoX = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ResoY = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel13 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel12 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel11 = New MaterialSkin.Controls.MaterialLabel()
        Me.CheckButtonROT = New MaterialSkin.Controls.MaterialCheckbox()
        Me.StaIconNum2 = New MaterialSkin.Controls.MaterialComboBox()
        Me.Killx = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton3 = New MaterialSkin.Controls.MaterialButton()
        Me.IconMargin = New MaterialSkin.Controls.MaterialComboBox()
        Me.HideStaIco = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard2 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialLabel14 = New MaterialSkin.Controls.MaterialLabel()
        Me.CheckButtonZEN = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonBAT = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonMOBILE = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonLOC = New MaterialSkin.Controls.MaterialCheckbox()
        Me.nfc = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckBox1 = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonWLAN = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonAIR = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonBT = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonear = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtoncast = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonALARM = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtontime = New MaterialSkin.Controls.MaterialCheckbox()
        Me.MaterialCard1 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialLabel15 = New MaterialSkin.Controls.MaterialLabel()
        Me.ExPkg = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ReBoth = New MaterialSkin.Controls.MaterialButton()
        Me.HideBoth = New MaterialSkin.Controls.MaterialButton()
        Me.HideNav = New MaterialSkin.Controls.MaterialButton()
        Me.HideSta = New MaterialSkin.Controls.MaterialButton()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label14 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label36 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label15 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialCard13 = New MaterialSkin.Controls.MaterialCard()
        Me.SetACCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.SetUSBCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.RestoreBat = New MaterialSkin.Controls.MaterialButton()
        Me.SetWirelessCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.SetNoCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.ChangeBatVol = New MaterialSkin.Controls.MaterialButton()
        Me.BatVol = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ChangeBatPer = New MaterialSkin.Controls.MaterialButton()
        Me.BatPer = New MaterialSkin.Controls.MaterialTextBox2()
        Me.MaterialButton12 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard9 = New MaterialSkin.Controls.MaterialCard()
        Me.RecordTemp = New MaterialSkin.Controls.MaterialCheckbox()
        Me.MaterialLabel16 = New MaterialSkin.Controls.MaterialLabel()
        Me.SampleBat = New MaterialSkin.Controls.MaterialComboBox()
        Me.BatStaStart = New MaterialSkin.Controls.MaterialButton()
        Me.batSta = New MaterialSkin.Controls.MaterialMultiLineTextBox()
        Me.MaterialCard4 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialButton11 = New MaterialSkin.Controls.MaterialButton()
        Me.BatReadInfo = New MaterialSkin.Controls.MaterialMultiLineTextBox()
        Me.BatSpec = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialDivider6 = New MaterialSkin.Controls.MaterialDivider()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel25 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel26 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel27 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel28 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel29 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel24 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel23 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel22 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel21 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel20 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel19 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel18 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel17 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialButton4 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard7 = New MaterialSkin.Controls.MaterialCard()
        Me.LockDuraNow = New MaterialSkin.Controls.MaterialLabel()
        Me.AutoLockScreen = New MaterialSkin.Controls.MaterialButton()
        Me.LockScrDura = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ProgAnmiSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.DuraAnmiSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.WinAnmiSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.MaterialCard6 = New MaterialSkin.Controls.MaterialCard()
        Me.AniSpeedP = New MaterialSkin.Controls.MaterialLabel()
        Me.AniSpeedD = New MaterialSkin.Controls.MaterialLabel()
        Me.AniSpeedW = New MaterialSkin.Controls.MaterialLabel()
        Me.SysFontSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.MaterialCard5 = New MaterialSkin.Controls.MaterialCard()
        Me.FontSetInfo = New MaterialSkin.Controls.MaterialLabel()
        Me.FontInfo = New MaterialSkin.Controls.MaterialLabel()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel30 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialButton14 = New MaterialSkin.Controls.MaterialButton()
        Me.SAR = New MaterialSkin.Controls.MaterialButton()
        Me.Card10 = New MaterialSkin.Controls.MaterialCard()
        Me.ScriptSimu = New MaterialSkin.Controls.MaterialButton()
        Me.SysSimu = New MaterialSkin.Controls.MaterialButton()
        Me.SoftSimu = New MaterialSkin.Controls.MaterialButton()
        Me.BtnSimu = New MaterialSkin.Controls.MaterialButton()
        Me.TouchSimu = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialLabel32 = New MaterialSkin.Controls.MaterialLabel()
        Me.AutoDelay = New MaterialSkin.Controls.MaterialSwitch()
        Me.Card9 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialLabel33 = New MaterialSkin.Controls.MaterialLabel()
        Me.ReFS = New MaterialSkin.Controls.MaterialButton()
        Me.NewScript = New MaterialSkin.Controls.MaterialButton()
        Me.FileBat = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.MaterialCard8 = New MaterialSkin.Controls.MaterialCard()
        Me.BatScript = New MaterialSkin.Controls.MaterialMultiLineTextBox()
        Me.MaterialLabel31 = New MaterialSkin.Controls.MaterialLabel()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.MaterialCard10 = New MaterialSkin.Controls.MaterialCard()
        Me.commandText = New MaterialSkin.Controls.MaterialTextBox2()
        Me.resultArea = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel40 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel39 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel38 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel37 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel36 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel35 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel34 = New MaterialSkin.Controls.MaterialLabel()
        Me.ChangeOpaMinus = New MaterialSkin.Controls.MaterialButton()
        Me.ChangeOpaPlus = New MaterialSkin.Controls.MaterialButton()
        Me.FreshSpeedBtn = New MaterialSkin.Controls.MaterialButton()
        Me.FreshSpeedText = New MaterialSkin.Controls.MaterialTextBox2()
        Me.PushToPcDel = New MaterialSkin.Controls.MaterialSwitch()
        Me.PushToPc = New MaterialSkin.Controls.MaterialSwitch()
        Me.ClearOutput = New MaterialSkin.Controls.MaterialSwitch()
        Me.ClearInput = New MaterialSkin.Controls.MaterialSwitch()
        Me.SaveDefPage = New MaterialSkin.Controls.MaterialButton()
        Me.DSPI = New MaterialSkin.Controls.MaterialComboBox()
        Me.SavaPath = New MaterialSkin.Controls.MaterialButton()
        Me.RePathOnPhone = New MaterialSkin.Controls.MaterialTextBox2()
        Me.AllowDg = New MaterialSkin.Controls.MaterialSwitch()
        Me.SwitchTheme = New MaterialSkin.Controls.MaterialButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.MaterialLabel51 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel50 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel45 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel44 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel43 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel41 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialCard15 = New MaterialSkin.Controls.MaterialCard()
        Me.Label57 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialCard14 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialLabel52 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label59 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label55 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label60 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label53 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label48 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialButton10 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard12 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialLabel49 = New MaterialSkin.Controls.MaterialLabel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.MaterialCard11 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialLabel48 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel47 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel46 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialLabel42 = New MaterialSkin.Controls.MaterialLabel()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TimerBat = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDiag = New System.Windows.Forms.Timer(Me.components)
        Me.MaterialTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MaterialCard3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.MaterialCard2.SuspendLayout()
        Me.MaterialCard1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.MaterialCard13.SuspendLayout()
        Me.MaterialCard9.SuspendLayout()
        Me.MaterialCard4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.MaterialCard7.SuspendLayout()
        Me.MaterialCard6.SuspendLayout()
        Me.MaterialCard5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Card10.SuspendLayout()
        Me.Card9.SuspendLayout()
        Me.MaterialCard8.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.MaterialCard10.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.MaterialCard15.SuspendLayout()
        Me.MaterialCard14.SuspendLayout()
        Me.MaterialCard12.SuspendLayout()
        Me.MaterialCard11.SuspendLayout()
        Me.SuspendLayout()
        '
        'MaterialTabControl1
        '
        Me.MaterialTabControl1.Controls.Add(Me.TabPage1)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage2)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage4)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage3)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage10)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage5)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage6)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage7)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage9)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage8)
        Me.MaterialTabControl1.Depth = 0
        resources.ApplyResources(Me.MaterialTabControl1, "MaterialTabControl1")
        Me.MaterialTabControl1.ImageList = Me.ImageList2
        Me.MaterialTabControl1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialTabControl1.Multiline = True
        Me.MaterialTabControl1.Name = "MaterialTabControl1"
        Me.MaterialTabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.MaterialLabel2)
        Me.TabPage1.Controls.Add(Me.MaterialLabel1)
        Me.TabPage1.Controls.Add(Me.ConnText)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.FBDBtn)
        Me.TabPage1.Controls.Add(Me.LANDebug)
        Me.TabPage1.Controls.Add(Me.RefreshDevices)
        Me.TabPage1.Controls.Add(Me.ConnDevice)
        Me.TabPage1.Controls.Add(Me.DownBtn)
        Me.TabPage1.Controls.Add(Me.MaterialButton5)
        Me.TabPage1.Controls.Add(Me.RecBtn)
        Me.TabPage1.Controls.Add(Me.PowerBtn)
        Me.TabPage1.Controls.Add(Me.FBBtn)
        Me.TabPage1.Controls.Add(Me.RebootBtn)
        Me.TabPage1.Controls.Add(Me.MaterialCard3)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'MaterialLabel2
        '
        Me.MaterialLabel2.Depth = 0
        resources.ApplyResources(Me.MaterialLabel2, "MaterialLabel2")
        Me.MaterialLabel2.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel2.Name = "MaterialLabel2"
        '
        'MaterialLabel1
        '
        Me.MaterialLabel1.Depth = 0
        resources.ApplyResources(Me.MaterialLabel1, "MaterialLabel1")
        Me.MaterialLabel1.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel1.Name = "MaterialLabel1"
        '
        'ConnText
        '
        Me.ConnText.Depth = 0
        resources.ApplyResources(Me.ConnText, "ConnText")
        Me.ConnText.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.ConnText.MouseState = MaterialSkin.MouseState.HOVER
        Me.ConnText.Name = "ConnText"
        Me.ConnText.UseAccent = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'FBDBtn
        '
        resources.ApplyResources(Me.FBDBtn, "FBDBtn")
        Me.FBDBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.FBDBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.FBDBtn.Depth = 0
        Me.FBDBtn.HighEmphasis = True
        Me.FBDBtn.Icon = Global.搞机工具箱.My.Resources.Resources.flash
        Me.FBDBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.FBDBtn.Name = "FBDBtn"
        Me.FBDBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.FBDBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FBDBtn.UseAccentColor = False
        Me.FBDBtn.UseVisualStyleBackColor = True
        '
        'LANDebug
        '
        resources.ApplyResources(Me.LANDebug, "LANDebug")
        Me.LANDebug.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.LANDebug.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.LANDebug.Depth = 0
        Me.LANDebug.HighEmphasis = True
        Me.LANDebug.Icon = Global.搞机工具箱.My.Resources.Resources.web
        Me.LANDebug.MouseState = MaterialSkin.MouseState.HOVER
        Me.LANDebug.Name = "LANDebug"
        Me.LANDebug.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LANDebug.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LANDebug.UseAccentColor = False
        Me.LANDebug.UseVisualStyleBackColor = True
        '
        'RefreshDevices
        '
        resources.ApplyResources(Me.RefreshDevices, "RefreshDevices")
        Me.RefreshDevices.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RefreshDevices.Depth = 0
        Me.RefreshDevices.HighEmphasis = True
        Me.RefreshDevices.Icon = Global.搞机工具箱.My.Resources.Resources.refresh
        Me.RefreshDevices.MouseState = MaterialSkin.MouseState.HOVER
        Me.RefreshDevices.Name = "RefreshDevices"
        Me.RefreshDevices.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RefreshDevices.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RefreshDevices.UseAccentColor = False
        Me.RefreshDevices.UseVisualStyleBackColor = True
        '
        'ConnDevice
        '
        Me.ConnDevice.AutoResize = False
        Me.ConnDevice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConnDevice.Depth = 0
        Me.ConnDevice.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.ConnDevice.DropDownHeight = 176
        Me.ConnDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConnDevice.DropDownWidth = 121
        resources.ApplyResources(Me.ConnDevice, "ConnDevice")
        Me.ConnDevice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ConnDevice.FormattingEnabled = True
        Me.ConnDevice.MouseState = MaterialSkin.MouseState.OUT
        Me.ConnDevice.Name = "ConnDevice"
        Me.ConnDevice.StartIndex = -1
        Me.ConnDevice.UseAccent = False
        Me.ConnDevice.UseTallSize = False
        '
        'DownBtn
        '
        resources.ApplyResources(Me.DownBtn, "DownBtn")
        Me.DownBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.DownBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.DownBtn.Depth = 0
        Me.DownBtn.HighEmphasis = True
        Me.DownBtn.Icon = Global.搞机工具箱.My.Resources.Resources.usb
        Me.DownBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.DownBtn.Name = "DownBtn"
        Me.DownBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.DownBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.DownBtn.UseAccentColor = False
        Me.DownBtn.UseVisualStyleBackColor = True
        '
        'MaterialButton5
        '
        resources.ApplyResources(Me.MaterialButton5, "MaterialButton5")
        Me.MaterialButton5.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton5.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton5.Depth = 0
        Me.MaterialButton5.HighEmphasis = True
        Me.MaterialButton5.Icon = Global.搞机工具箱.My.Resources.Resources.restore
        Me.MaterialButton5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton5.Name = "MaterialButton5"
        Me.MaterialButton5.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton5.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton5.UseAccentColor = False
        Me.MaterialButton5.UseVisualStyleBackColor = True
        '
        'RecBtn
        '
        resources.ApplyResources(Me.RecBtn, "RecBtn")
        Me.RecBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.RecBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RecBtn.Depth = 0
        Me.RecBtn.HighEmphasis = True
        Me.RecBtn.Icon = Global.搞机工具箱.My.Resources.Resources.swap_vertical
        Me.RecBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.RecBtn.Name = "RecBtn"
        Me.RecBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RecBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RecBtn.UseAccentColor = False
        Me.RecBtn.UseVisualStyleBackColor = True
        '
        'PowerBtn
        '
        resources.ApplyResources(Me.PowerBtn, "PowerBtn")
        Me.PowerBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.PowerBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.PowerBtn.Depth = 0
        Me.PowerBtn.HighEmphasis = True
        Me.PowerBtn.Icon = Global.搞机工具箱.My.Resources.Resources.power
        Me.PowerBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.PowerBtn.Name = "PowerBtn"
        Me.PowerBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.PowerBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.PowerBtn.UseAccentColor = False
        Me.PowerBtn.UseVisualStyleBackColor = True
        '
        'FBBtn
        '
        resources.ApplyResources(Me.FBBtn, "FBBtn")
        Me.FBBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.FBBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.FBBtn.Depth = 0
        Me.FBBtn.HighEmphasis = True
        Me.FBBtn.Icon = Global.搞机工具箱.My.Resources.Resources.flash
        Me.FBBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.FBBtn.Name = "FBBtn"
        Me.FBBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.FBBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FBBtn.UseAccentColor = False
        Me.FBBtn.UseVisualStyleBackColor = True
        '
        'RebootBtn
        '
        resources.ApplyResources(Me.RebootBtn, "RebootBtn")
        Me.RebootBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.RebootBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RebootBtn.Depth = 0
        Me.RebootBtn.HighEmphasis = True
        Me.RebootBtn.Icon = Global.搞机工具箱.My.Resources.Resources.restore
        Me.RebootBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.RebootBtn.Name = "RebootBtn"
        Me.RebootBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RebootBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RebootBtn.UseAccentColor = False
        Me.RebootBtn.UseVisualStyleBackColor = True
        '
        'MaterialCard3
        '
        Me.MaterialCard3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard3.Controls.Add(Me.cpu11Data)
        Me.MaterialCard3.Controls.Add(Me.cpu10Data)
        Me.MaterialCard3.Controls.Add(Me.cpu9Data)
        Me.MaterialCard3.Controls.Add(Me.cpu8Data)
        Me.MaterialCard3.Controls.Add(Me.cpu7Data)
        Me.MaterialCard3.Controls.Add(Me.cpu6Data)
        Me.MaterialCard3.Controls.Add(Me.cpu5Data)
        Me.MaterialCard3.Controls.Add(Me.cpu4Data)
        Me.MaterialCard3.Controls.Add(Me.cpu3Data)
        Me.MaterialCard3.Controls.Add(Me.cpu2Data)
        Me.MaterialCard3.Controls.Add(Me.cpu1Data)
        Me.MaterialCard3.Controls.Add(Me.cpu0Data)
        Me.MaterialCard3.Controls.Add(Me.batLabel)
        Me.MaterialCard3.Controls.Add(Me.startuplabel)
        Me.MaterialCard3.Controls.Add(Me.buildLabel)
        Me.MaterialCard3.Controls.Add(Me.resoLabel)
        Me.MaterialCard3.Controls.Add(Me.socLabel)
        Me.MaterialCard3.Controls.Add(Me.romLabel)
        Me.MaterialCard3.Controls.Add(Me.linuxLabel)
        Me.MaterialCard3.Controls.Add(Me.archLabel)
        Me.MaterialCard3.Controls.Add(Me.serialLabel)
        Me.MaterialCard3.Controls.Add(Me.androidLabel)
        Me.MaterialCard3.Controls.Add(Me.odmLabel)
        Me.MaterialCard3.Controls.Add(Me.modelLabel)
        Me.MaterialCard3.Controls.Add(Me.brandlabel)
        Me.MaterialCard3.Depth = 0
        Me.MaterialCard3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard3, "MaterialCard3")
        Me.MaterialCard3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard3.Name = "MaterialCard3"
        '
        'cpu11Data
        '
        resources.ApplyResources(Me.cpu11Data, "cpu11Data")
        Me.cpu11Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu11Data.Depth = 0
        Me.cpu11Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu11Data.HighEmphasis = True
        Me.cpu11Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu11Data.Name = "cpu11Data"
        Me.cpu11Data.UseAccent = True
        Me.cpu11Data.UseCompatibleTextRendering = True
        '
        'cpu10Data
        '
        resources.ApplyResources(Me.cpu10Data, "cpu10Data")
        Me.cpu10Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu10Data.Depth = 0
        Me.cpu10Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu10Data.HighEmphasis = True
        Me.cpu10Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu10Data.Name = "cpu10Data"
        Me.cpu10Data.UseAccent = True
        Me.cpu10Data.UseCompatibleTextRendering = True
        '
        'cpu9Data
        '
        resources.ApplyResources(Me.cpu9Data, "cpu9Data")
        Me.cpu9Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu9Data.Depth = 0
        Me.cpu9Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu9Data.HighEmphasis = True
        Me.cpu9Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu9Data.Name = "cpu9Data"
        Me.cpu9Data.UseAccent = True
        Me.cpu9Data.UseCompatibleTextRendering = True
        '
        'cpu8Data
        '
        resources.ApplyResources(Me.cpu8Data, "cpu8Data")
        Me.cpu8Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu8Data.Depth = 0
        Me.cpu8Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu8Data.HighEmphasis = True
        Me.cpu8Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu8Data.Name = "cpu8Data"
        Me.cpu8Data.UseAccent = True
        Me.cpu8Data.UseCompatibleTextRendering = True
        '
        'cpu7Data
        '
        resources.ApplyResources(Me.cpu7Data, "cpu7Data")
        Me.cpu7Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu7Data.Depth = 0
        Me.cpu7Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu7Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu7Data.HighEmphasis = True
        Me.cpu7Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu7Data.Name = "cpu7Data"
        Me.cpu7Data.UseCompatibleTextRendering = True
        '
        'cpu6Data
        '
        resources.ApplyResources(Me.cpu6Data, "cpu6Data")
        Me.cpu6Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu6Data.Depth = 0
        Me.cpu6Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu6Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu6Data.HighEmphasis = True
        Me.cpu6Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu6Data.Name = "cpu6Data"
        Me.cpu6Data.UseCompatibleTextRendering = True
        '
        'cpu5Data
        '
        resources.ApplyResources(Me.cpu5Data, "cpu5Data")
        Me.cpu5Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu5Data.Depth = 0
        Me.cpu5Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu5Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu5Data.HighEmphasis = True
        Me.cpu5Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu5Data.Name = "cpu5Data"
        Me.cpu5Data.UseCompatibleTextRendering = True
        '
        'cpu4Data
        '
        resources.ApplyResources(Me.cpu4Data, "cpu4Data")
        Me.cpu4Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu4Data.Depth = 0
        Me.cpu4Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu4Data.ForeColor = System.Drawing.Color.White
        Me.cpu4Data.HighEmphasis = True
        Me.cpu4Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu4Data.Name = "cpu4Data"
        '
        'cpu3Data
        '
        resources.ApplyResources(Me.cpu3Data, "cpu3Data")
        Me.cpu3Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu3Data.Depth = 0
        Me.cpu3Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu3Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu3Data.HighEmphasis = True
        Me.cpu3Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu3Data.Name = "cpu3Data"
        Me.cpu3Data.UseCompatibleTextRendering = True
        '
        'cpu2Data
        '
        resources.ApplyResources(Me.cpu2Data, "cpu2Data")
        Me.cpu2Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu2Data.Depth = 0
        Me.cpu2Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu2Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu2Data.HighEmphasis = True
        Me.cpu2Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu2Data.Name = "cpu2Data"
        Me.cpu2Data.UseCompatibleTextRendering = True
        '
        'cpu1Data
        '
        resources.ApplyResources(Me.cpu1Data, "cpu1Data")
        Me.cpu1Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu1Data.Depth = 0
        Me.cpu1Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu1Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu1Data.HighEmphasis = True
        Me.cpu1Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu1Data.Name = "cpu1Data"
        Me.cpu1Data.UseCompatibleTextRendering = True
        '
        'cpu0Data
        '
        resources.ApplyResources(Me.cpu0Data, "cpu0Data")
        Me.cpu0Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu0Data.Depth = 0
        Me.cpu0Data.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.cpu0Data.ForeColor = System.Drawing.Color.Blue
        Me.cpu0Data.HighEmphasis = True
        Me.cpu0Data.MouseState = MaterialSkin.MouseState.HOVER
        Me.cpu0Data.Name = "cpu0Data"
        '
        'batLabel
        '
        resources.ApplyResources(Me.batLabel, "batLabel")
        Me.batLabel.Depth = 0
        Me.batLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.batLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.batLabel.Name = "batLabel"
        '
        'startuplabel
        '
        resources.ApplyResources(Me.startuplabel, "startuplabel")
        Me.startuplabel.Depth = 0
        Me.startuplabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.startuplabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.startuplabel.Name = "startuplabel"
        '
        'buildLabel
        '
        resources.ApplyResources(Me.buildLabel, "buildLabel")
        Me.buildLabel.Depth = 0
        Me.buildLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle2
        Me.buildLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.buildLabel.Name = "buildLabel"
        '
        'resoLabel
        '
        resources.ApplyResources(Me.resoLabel, "resoLabel")
        Me.resoLabel.Depth = 0
        Me.resoLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.resoLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.resoLabel.Name = "resoLabel"
        '
        'socLabel
        '
        resources.ApplyResources(Me.socLabel, "socLabel")
        Me.socLabel.Depth = 0
        Me.socLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle2
        Me.socLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.socLabel.Name = "socLabel"
        '
        'romLabel
        '
        resources.ApplyResources(Me.romLabel, "romLabel")
        Me.romLabel.Depth = 0
        Me.romLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.romLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.romLabel.Name = "romLabel"
        '
        'linuxLabel
        '
        resources.ApplyResources(Me.linuxLabel, "linuxLabel")
        Me.linuxLabel.Depth = 0
        Me.linuxLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle2
        Me.linuxLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.linuxLabel.Name = "linuxLabel"
        '
        'archLabel
        '
        resources.ApplyResources(Me.archLabel, "archLabel")
        Me.archLabel.Depth = 0
        Me.archLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.archLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.archLabel.Name = "archLabel"
        '
        'serialLabel
        '
        resources.ApplyResources(Me.serialLabel, "serialLabel")
        Me.serialLabel.Depth = 0
        Me.serialLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.serialLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.serialLabel.Name = "serialLabel"
        '
        'androidLabel
        '
        resources.ApplyResources(Me.androidLabel, "androidLabel")
        Me.androidLabel.Depth = 0
        Me.androidLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.androidLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.androidLabel.Name = "androidLabel"
        '
        'odmLabel
        '
        resources.ApplyResources(Me.odmLabel, "odmLabel")
        Me.odmLabel.Depth = 0
        Me.odmLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.odmLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.odmLabel.Name = "odmLabel"
        '
        'modelLabel
        '
        resources.ApplyResources(Me.modelLabel, "modelLabel")
        Me.modelLabel.Depth = 0
        Me.modelLabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.modelLabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.modelLabel.Name = "modelLabel"
        '
        'brandlabel
        '
        resources.ApplyResources(Me.brandlabel, "brandlabel")
        Me.brandlabel.Depth = 0
        Me.brandlabel.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.brandlabel.MouseState = MaterialSkin.MouseState.HOVER
        Me.brandlabel.Name = "brandlabel"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.MaterialLabel5)
        Me.TabPage2.Controls.Add(Me.MaterialLabel4)
        Me.TabPage2.Controls.Add(Me.MaterialLabel3)
        Me.TabPage2.Controls.Add(Me.PhbUniApk)
        Me.TabPage2.Controls.Add(Me.LogInfo)
        Me.TabPage2.Controls.Add(Me.ChooseAll)
        Me.TabPage2.Controls.Add(Me.bt)
        Me.TabPage2.Controls.Add(Me.one)
        Me.TabPage2.Controls.Add(Me.pay)
        Me.TabPage2.Controls.Add(Me.ytb)
        Me.TabPage2.Controls.Add(Me.dy)
        Me.TabPage2.Controls.Add(Me.dri)
        Me.TabPage2.Controls.Add(Me.duo)
        Me.TabPage2.Controls.Add(Me.gb)
        Me.TabPage2.Controls.Add(Me.chm)
        Me.TabPage2.Controls.Add(Me.yy)
        Me.TabPage2.Controls.Add(Me.map)
        Me.TabPage2.Controls.Add(Me.xc)
        Me.TabPage2.Controls.Add(Me.sousuo)
        Me.TabPage2.Controls.Add(Me.gsf)
        Me.TabPage2.Controls.Add(Me.bk)
        Me.TabPage2.Controls.Add(Me.yx)
        Me.TabPage2.Controls.Add(Me.gms)
        Me.TabPage2.Controls.Add(Me.store)
        Me.TabPage2.Controls.Add(Me.AutoFillPkg)
        Me.TabPage2.Controls.Add(Me.act)
        Me.TabPage2.Controls.Add(Me.pkg2)
        Me.TabPage2.Controls.Add(Me.pkg)
        Me.TabPage2.Controls.Add(Me.BanPkg)
        Me.TabPage2.Controls.Add(Me.SedFile)
        Me.TabPage2.Controls.Add(Me.InsPkg)
        Me.TabPage2.Controls.Add(Me.EnableAll)
        Me.TabPage2.Controls.Add(Me.DisableAll)
        Me.TabPage2.Controls.Add(Me.InfoApk)
        Me.TabPage2.Controls.Add(Me.FCApk)
        Me.TabPage2.Controls.Add(Me.ExtApk)
        Me.TabPage2.Controls.Add(Me.OpenApk)
        Me.TabPage2.Controls.Add(Me.WipeApk)
        Me.TabPage2.Controls.Add(Me.UniApk)
        Me.TabPage2.Controls.Add(Me.KeepDataApk)
        Me.TabPage2.Controls.Add(Me.EnablePkg)
        Me.TabPage2.Controls.Add(Me.MaterialButton1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'MaterialLabel5
        '
        Me.MaterialLabel5.Depth = 0
        resources.ApplyResources(Me.MaterialLabel5, "MaterialLabel5")
        Me.MaterialLabel5.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel5.Name = "MaterialLabel5"
        Me.MaterialLabel5.UseAccent = True
        '
        'MaterialLabel4
        '
        Me.MaterialLabel4.Depth = 0
        resources.ApplyResources(Me.MaterialLabel4, "MaterialLabel4")
        Me.MaterialLabel4.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel4.Name = "MaterialLabel4"
        Me.MaterialLabel4.UseAccent = True
        '
        'MaterialLabel3
        '
        Me.MaterialLabel3.Depth = 0
        resources.ApplyResources(Me.MaterialLabel3, "MaterialLabel3")
        Me.MaterialLabel3.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel3.Name = "MaterialLabel3"
        Me.MaterialLabel3.UseAccent = True
        '
        'PhbUniApk
        '
        resources.ApplyResources(Me.PhbUniApk, "PhbUniApk")
        Me.PhbUniApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.PhbUniApk.Depth = 0
        Me.PhbUniApk.HighEmphasis = True
        Me.PhbUniApk.Icon = Global.搞机工具箱.My.Resources.Resources.lock_outline
        Me.PhbUniApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.PhbUniApk.Name = "PhbUniApk"
        Me.PhbUniApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.PhbUniApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.PhbUniApk.UseAccentColor = False
        Me.PhbUniApk.UseVisualStyleBackColor = True
        '
        'LogInfo
        '
        resources.ApplyResources(Me.LogInfo, "LogInfo")
        Me.LogInfo.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.LogInfo.Depth = 0
        Me.LogInfo.HighEmphasis = True
        Me.LogInfo.Icon = Global.搞机工具箱.My.Resources.Resources.clipboard_text_outline
        Me.LogInfo.MouseState = MaterialSkin.MouseState.HOVER
        Me.LogInfo.Name = "LogInfo"
        Me.LogInfo.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LogInfo.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LogInfo.UseAccentColor = False
        Me.LogInfo.UseVisualStyleBackColor = True
        '
        'ChooseAll
        '
        resources.ApplyResources(Me.ChooseAll, "ChooseAll")
        Me.ChooseAll.Depth = 0
        Me.ChooseAll.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ChooseAll.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChooseAll.Name = "ChooseAll"
        Me.ChooseAll.Ripple = True
        Me.ChooseAll.UseVisualStyleBackColor = True
        '
        'bt
        '
        resources.ApplyResources(Me.bt, "bt")
        Me.bt.Depth = 0
        Me.bt.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.bt.MouseState = MaterialSkin.MouseState.HOVER
        Me.bt.Name = "bt"
        Me.bt.ReadOnly = False
        Me.bt.Ripple = True
        Me.bt.UseVisualStyleBackColor = True
        '
        'one
        '
        resources.ApplyResources(Me.one, "one")
        Me.one.Depth = 0
        Me.one.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.one.MouseState = MaterialSkin.MouseState.HOVER
        Me.one.Name = "one"
        Me.one.ReadOnly = False
        Me.one.Ripple = True
        Me.one.UseVisualStyleBackColor = True
        '
        'pay
        '
        resources.ApplyResources(Me.pay, "pay")
        Me.pay.Depth = 0
        Me.pay.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.pay.MouseState = MaterialSkin.MouseState.HOVER
        Me.pay.Name = "pay"
        Me.pay.ReadOnly = False
        Me.pay.Ripple = True
        Me.pay.UseVisualStyleBackColor = True
        '
        'ytb
        '
        resources.ApplyResources(Me.ytb, "ytb")
        Me.ytb.Depth = 0
        Me.ytb.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ytb.MouseState = MaterialSkin.MouseState.HOVER
        Me.ytb.Name = "ytb"
        Me.ytb.ReadOnly = False
        Me.ytb.Ripple = True
        Me.ytb.UseVisualStyleBackColor = True
        '
        'dy
        '
        resources.ApplyResources(Me.dy, "dy")
        Me.dy.Depth = 0
        Me.dy.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.dy.MouseState = MaterialSkin.MouseState.HOVER
        Me.dy.Name = "dy"
        Me.dy.ReadOnly = False
        Me.dy.Ripple = True
        Me.dy.UseVisualStyleBackColor = True
        '
        'dri
        '
        resources.ApplyResources(Me.dri, "dri")
        Me.dri.Depth = 0
        Me.dri.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.dri.MouseState = MaterialSkin.MouseState.HOVER
        Me.dri.Name = "dri"
        Me.dri.ReadOnly = False
        Me.dri.Ripple = True
        Me.dri.UseVisualStyleBackColor = True
        '
        'duo
        '
        resources.ApplyResources(Me.duo, "duo")
        Me.duo.Depth = 0
        Me.duo.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.duo.MouseState = MaterialSkin.MouseState.HOVER
        Me.duo.Name = "duo"
        Me.duo.ReadOnly = False
        Me.duo.Ripple = True
        Me.duo.UseVisualStyleBackColor = True
        '
        'gb
        '
        resources.ApplyResources(Me.gb, "gb")
        Me.gb.Depth = 0
        Me.gb.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.gb.MouseState = MaterialSkin.MouseState.HOVER
        Me.gb.Name = "gb"
        Me.gb.ReadOnly = False
        Me.gb.Ripple = True
        Me.gb.UseVisualStyleBackColor = True
        '
        'chm
        '
        resources.ApplyResources(Me.chm, "chm")
        Me.chm.Depth = 0
        Me.chm.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.chm.MouseState = MaterialSkin.MouseState.HOVER
        Me.chm.Name = "chm"
        Me.chm.ReadOnly = False
        Me.chm.Ripple = True
        Me.chm.UseVisualStyleBackColor = True
        '
        'yy
        '
        resources.ApplyResources(Me.yy, "yy")
        Me.yy.Depth = 0
        Me.yy.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.yy.MouseState = MaterialSkin.MouseState.HOVER
        Me.yy.Name = "yy"
        Me.yy.ReadOnly = False
        Me.yy.Ripple = True
        Me.yy.UseVisualStyleBackColor = True
        '
        'map
        '
        resources.ApplyResources(Me.map, "map")
        Me.map.Depth = 0
        Me.map.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.map.MouseState = MaterialSkin.MouseState.HOVER
        Me.map.Name = "map"
        Me.map.ReadOnly = False
        Me.map.Ripple = True
        Me.map.UseVisualStyleBackColor = True
        '
        'xc
        '
        resources.ApplyResources(Me.xc, "xc")
        Me.xc.Depth = 0
        Me.xc.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.xc.MouseState = MaterialSkin.MouseState.HOVER
        Me.xc.Name = "xc"
        Me.xc.ReadOnly = False
        Me.xc.Ripple = True
        Me.xc.UseVisualStyleBackColor = True
        '
        'sousuo
        '
        resources.ApplyResources(Me.sousuo, "sousuo")
        Me.sousuo.Depth = 0
        Me.sousuo.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.sousuo.MouseState = MaterialSkin.MouseState.HOVER
        Me.sousuo.Name = "sousuo"
        Me.sousuo.ReadOnly = False
        Me.sousuo.Ripple = True
        Me.sousuo.UseVisualStyleBackColor = True
        '
        'gsf
        '
        resources.ApplyResources(Me.gsf, "gsf")
        Me.gsf.Depth = 0
        Me.gsf.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.gsf.MouseState = MaterialSkin.MouseState.HOVER
        Me.gsf.Name = "gsf"
        Me.gsf.ReadOnly = False
        Me.gsf.Ripple = True
        Me.gsf.UseVisualStyleBackColor = True
        '
        'bk
        '
        resources.ApplyResources(Me.bk, "bk")
        Me.bk.Depth = 0
        Me.bk.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.bk.MouseState = MaterialSkin.MouseState.HOVER
        Me.bk.Name = "bk"
        Me.bk.ReadOnly = False
        Me.bk.Ripple = True
        Me.bk.UseVisualStyleBackColor = True
        '
        'yx
        '
        resources.ApplyResources(Me.yx, "yx")
        Me.yx.Depth = 0
        Me.yx.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.yx.MouseState = MaterialSkin.MouseState.HOVER
        Me.yx.Name = "yx"
        Me.yx.ReadOnly = False
        Me.yx.Ripple = True
        Me.yx.UseVisualStyleBackColor = True
        '
        'gms
        '
        resources.ApplyResources(Me.gms, "gms")
        Me.gms.Depth = 0
        Me.gms.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.gms.MouseState = MaterialSkin.MouseState.HOVER
        Me.gms.Name = "gms"
        Me.gms.ReadOnly = False
        Me.gms.Ripple = True
        Me.gms.UseVisualStyleBackColor = True
        '
        'store
        '
        resources.ApplyResources(Me.store, "store")
        Me.store.Depth = 0
        Me.store.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.store.MouseState = MaterialSkin.MouseState.HOVER
        Me.store.Name = "store"
        Me.store.ReadOnly = False
        Me.store.Ripple = True
        Me.store.UseVisualStyleBackColor = True
        '
        'AutoFillPkg
        '
        resources.ApplyResources(Me.AutoFillPkg, "AutoFillPkg")
        Me.AutoFillPkg.Depth = 0
        Me.AutoFillPkg.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.AutoFillPkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.AutoFillPkg.Name = "AutoFillPkg"
        Me.AutoFillPkg.Ripple = True
        Me.AutoFillPkg.UseVisualStyleBackColor = True
        '
        'act
        '
        Me.act.AnimateReadOnly = False
        Me.act.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.act.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.act, "act")
        Me.act.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.act.Depth = 0
        Me.act.HideSelection = True
        Me.act.LeadingIcon = Nothing
        Me.act.MaxLength = 32767
        Me.act.MouseState = MaterialSkin.MouseState.OUT
        Me.act.Name = "act"
        Me.act.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.act.ReadOnly = True
        Me.act.SelectedText = ""
        Me.act.SelectionLength = 0
        Me.act.SelectionStart = 0
        Me.act.ShortcutsEnabled = True
        Me.act.TabStop = False
        Me.act.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.act.TrailingIcon = Nothing
        Me.act.UseSystemPasswordChar = False
        '
        'pkg2
        '
        Me.pkg2.AnimateReadOnly = False
        Me.pkg2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.pkg2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.pkg2, "pkg2")
        Me.pkg2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.pkg2.Depth = 0
        Me.pkg2.HideSelection = True
        Me.pkg2.LeadingIcon = Nothing
        Me.pkg2.MaxLength = 32767
        Me.pkg2.MouseState = MaterialSkin.MouseState.OUT
        Me.pkg2.Name = "pkg2"
        Me.pkg2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pkg2.ReadOnly = True
        Me.pkg2.SelectedText = ""
        Me.pkg2.SelectionLength = 0
        Me.pkg2.SelectionStart = 0
        Me.pkg2.ShortcutsEnabled = True
        Me.pkg2.TabStop = False
        Me.pkg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.pkg2.TrailingIcon = Nothing
        Me.pkg2.UseSystemPasswordChar = False
        '
        'pkg
        '
        Me.pkg.AnimateReadOnly = False
        Me.pkg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.pkg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.pkg, "pkg")
        Me.pkg.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.pkg.Depth = 0
        Me.pkg.HideSelection = True
        Me.pkg.LeadingIcon = Nothing
        Me.pkg.MaxLength = 32767
        Me.pkg.MouseState = MaterialSkin.MouseState.OUT
        Me.pkg.Name = "pkg"
        Me.pkg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pkg.ReadOnly = False
        Me.pkg.SelectedText = ""
        Me.pkg.SelectionLength = 0
        Me.pkg.SelectionStart = 0
        Me.pkg.ShortcutsEnabled = True
        Me.pkg.TabStop = False
        Me.pkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pkg.TrailingIcon = Nothing
        Me.pkg.UseSystemPasswordChar = False
        '
        'BanPkg
        '
        resources.ApplyResources(Me.BanPkg, "BanPkg")
        Me.BanPkg.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BanPkg.Depth = 0
        Me.BanPkg.HighEmphasis = True
        Me.BanPkg.Icon = Global.搞机工具箱.My.Resources.Resources.cancel
        Me.BanPkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.BanPkg.Name = "BanPkg"
        Me.BanPkg.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BanPkg.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BanPkg.UseAccentColor = False
        Me.BanPkg.UseVisualStyleBackColor = True
        '
        'SedFile
        '
        resources.ApplyResources(Me.SedFile, "SedFile")
        Me.SedFile.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SedFile.Depth = 0
        Me.SedFile.HighEmphasis = True
        Me.SedFile.Icon = Global.搞机工具箱.My.Resources.Resources.folder_arrow_right_outline
        Me.SedFile.MouseState = MaterialSkin.MouseState.HOVER
        Me.SedFile.Name = "SedFile"
        Me.SedFile.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SedFile.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SedFile.UseAccentColor = False
        Me.SedFile.UseVisualStyleBackColor = True
        '
        'InsPkg
        '
        resources.ApplyResources(Me.InsPkg, "InsPkg")
        Me.InsPkg.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.InsPkg.Depth = 0
        Me.InsPkg.HighEmphasis = True
        Me.InsPkg.Icon = Global.搞机工具箱.My.Resources.Resources.android
        Me.InsPkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.InsPkg.Name = "InsPkg"
        Me.InsPkg.NoAccentTextColor = System.Drawing.Color.Empty
        Me.InsPkg.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.InsPkg.UseAccentColor = False
        Me.InsPkg.UseVisualStyleBackColor = True
        '
        'EnableAll
        '
        resources.ApplyResources(Me.EnableAll, "EnableAll")
        Me.EnableAll.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.EnableAll.Depth = 0
        Me.EnableAll.HighEmphasis = True
        Me.EnableAll.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.EnableAll.MouseState = MaterialSkin.MouseState.HOVER
        Me.EnableAll.Name = "EnableAll"
        Me.EnableAll.NoAccentTextColor = System.Drawing.Color.Empty
        Me.EnableAll.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.EnableAll.UseAccentColor = False
        Me.EnableAll.UseVisualStyleBackColor = True
        '
        'DisableAll
        '
        resources.ApplyResources(Me.DisableAll, "DisableAll")
        Me.DisableAll.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.DisableAll.Depth = 0
        Me.DisableAll.HighEmphasis = True
        Me.DisableAll.Icon = Global.搞机工具箱.My.Resources.Resources.cancel
        Me.DisableAll.MouseState = MaterialSkin.MouseState.HOVER
        Me.DisableAll.Name = "DisableAll"
        Me.DisableAll.NoAccentTextColor = System.Drawing.Color.Empty
        Me.DisableAll.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.DisableAll.UseAccentColor = False
        Me.DisableAll.UseVisualStyleBackColor = True
        '
        'InfoApk
        '
        resources.ApplyResources(Me.InfoApk, "InfoApk")
        Me.InfoApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.InfoApk.Depth = 0
        Me.InfoApk.HighEmphasis = True
        Me.InfoApk.Icon = Global.搞机工具箱.My.Resources.Resources.information_outline
        Me.InfoApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.InfoApk.Name = "InfoApk"
        Me.InfoApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.InfoApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.InfoApk.UseAccentColor = False
        Me.InfoApk.UseVisualStyleBackColor = True
        '
        'FCApk
        '
        resources.ApplyResources(Me.FCApk, "FCApk")
        Me.FCApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.FCApk.Depth = 0
        Me.FCApk.HighEmphasis = True
        Me.FCApk.Icon = Global.搞机工具箱.My.Resources.Resources.stop_circle_outline
        Me.FCApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.FCApk.Name = "FCApk"
        Me.FCApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.FCApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FCApk.UseAccentColor = False
        Me.FCApk.UseVisualStyleBackColor = True
        '
        'ExtApk
        '
        resources.ApplyResources(Me.ExtApk, "ExtApk")
        Me.ExtApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ExtApk.Depth = 0
        Me.ExtApk.HighEmphasis = True
        Me.ExtApk.Icon = Global.搞机工具箱.My.Resources.Resources.inbox_arrow_down
        Me.ExtApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.ExtApk.Name = "ExtApk"
        Me.ExtApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ExtApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ExtApk.UseAccentColor = False
        Me.ExtApk.UseVisualStyleBackColor = True
        '
        'OpenApk
        '
        resources.ApplyResources(Me.OpenApk, "OpenApk")
        Me.OpenApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.OpenApk.Depth = 0
        Me.OpenApk.HighEmphasis = True
        Me.OpenApk.Icon = Global.搞机工具箱.My.Resources.Resources.open_in_new
        Me.OpenApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.OpenApk.Name = "OpenApk"
        Me.OpenApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.OpenApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.OpenApk.UseAccentColor = False
        Me.OpenApk.UseVisualStyleBackColor = True
        '
        'WipeApk
        '
        resources.ApplyResources(Me.WipeApk, "WipeApk")
        Me.WipeApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.WipeApk.Depth = 0
        Me.WipeApk.HighEmphasis = True
        Me.WipeApk.Icon = Global.搞机工具箱.My.Resources.Resources.eraser
        Me.WipeApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.WipeApk.Name = "WipeApk"
        Me.WipeApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.WipeApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.WipeApk.UseAccentColor = False
        Me.WipeApk.UseVisualStyleBackColor = True
        '
        'UniApk
        '
        resources.ApplyResources(Me.UniApk, "UniApk")
        Me.UniApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.UniApk.Depth = 0
        Me.UniApk.HighEmphasis = True
        Me.UniApk.Icon = Global.搞机工具箱.My.Resources.Resources.trash_can_outline
        Me.UniApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.UniApk.Name = "UniApk"
        Me.UniApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.UniApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.UniApk.UseAccentColor = False
        Me.UniApk.UseVisualStyleBackColor = True
        '
        'KeepDataApk
        '
        resources.ApplyResources(Me.KeepDataApk, "KeepDataApk")
        Me.KeepDataApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.KeepDataApk.Depth = 0
        Me.KeepDataApk.HighEmphasis = True
        Me.KeepDataApk.Icon = Global.搞机工具箱.My.Resources.Resources.database_lock_outline
        Me.KeepDataApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.KeepDataApk.Name = "KeepDataApk"
        Me.KeepDataApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.KeepDataApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.KeepDataApk.UseAccentColor = False
        Me.KeepDataApk.UseVisualStyleBackColor = True
        '
        'EnablePkg
        '
        resources.ApplyResources(Me.EnablePkg, "EnablePkg")
        Me.EnablePkg.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.EnablePkg.Depth = 0
        Me.EnablePkg.HighEmphasis = True
        Me.EnablePkg.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.EnablePkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.EnablePkg.Name = "EnablePkg"
        Me.EnablePkg.NoAccentTextColor = System.Drawing.Color.Empty
        Me.EnablePkg.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.EnablePkg.UseAccentColor = False
        Me.EnablePkg.UseVisualStyleBackColor = True
        '
        'MaterialButton1
        '
        resources.ApplyResources(Me.MaterialButton1, "MaterialButton1")
        Me.MaterialButton1.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton1.Depth = 0
        Me.MaterialButton1.HighEmphasis = True
        Me.MaterialButton1.Icon = Global.搞机工具箱.My.Resources.Resources.cancel
        Me.MaterialButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton1.Name = "MaterialButton1"
        Me.MaterialButton1.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton1.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton1.UseAccentColor = False
        Me.MaterialButton1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.DensNow)
        Me.TabPage4.Controls.Add(Me.ResoNow)
        Me.TabPage4.Controls.Add(Me.MaterialLabel10)
        Me.TabPage4.Controls.Add(Me.MaterialLabel9)
        Me.TabPage4.Controls.Add(Me.MaterialLabel8)
        Me.TabPage4.Controls.Add(Me.MaterialLabel7)
        Me.TabPage4.Controls.Add(Me.MaterialLabel6)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.MuteBtn)
        Me.TabPage4.Controls.Add(Me.SCBtn)
        Me.TabPage4.Controls.Add(Me.VolPBtn)
        Me.TabPage4.Controls.Add(Me.VolMBtn)
        Me.TabPage4.Controls.Add(Me.MulBtn)
        Me.TabPage4.Controls.Add(Me.LSBtn)
        Me.TabPage4.Controls.Add(Me.BackBtn)
        Me.TabPage4.Controls.Add(Me.HomeBtn)
        Me.TabPage4.Controls.Add(Me.MaterialComboBox1)
        Me.TabPage4.Controls.Add(Me.ChangeDens)
        Me.TabPage4.Controls.Add(Me.RestoreDens)
        Me.TabPage4.Controls.Add(Me.ChangeReso)
        Me.TabPage4.Controls.Add(Me.RestoreReso)
        Me.TabPage4.Controls.Add(Me.DensType)
        Me.TabPage4.Controls.Add(Me.DensNum)
        Me.TabPage4.Controls.Add(Me.ResoX)
        Me.TabPage4.Controls.Add(Me.ResoY)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        '
        'DensNow
        '
        resources.ApplyResources(Me.DensNow, "DensNow")
        Me.DensNow.Depth = 0
        Me.DensNow.HighEmphasis = True
        Me.DensNow.MouseState = MaterialSkin.MouseState.HOVER
        Me.DensNow.Name = "DensNow"
        '
        'ResoNow
        '
        resources.ApplyResources(Me.ResoNow, "ResoNow")
        Me.ResoNow.Depth = 0
        Me.ResoNow.HighEmphasis = True
        Me.ResoNow.MouseState = MaterialSkin.MouseState.HOVER
        Me.ResoNow.Name = "ResoNow"
        '
        'MaterialLabel10
        '
        resources.ApplyResources(Me.MaterialLabel10, "MaterialLabel10")
        Me.MaterialLabel10.Depth = 0
        Me.MaterialLabel10.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel10.Name = "MaterialLabel10"
        '
        'MaterialLabel9
        '
        resources.ApplyResources(Me.MaterialLabel9, "MaterialLabel9")
        Me.MaterialLabel9.Depth = 0
        Me.MaterialLabel9.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel9.Name = "MaterialLabel9"
        '
        'MaterialLabel8
        '
        Me.MaterialLabel8.Depth = 0
        resources.ApplyResources(Me.MaterialLabel8, "MaterialLabel8")
        Me.MaterialLabel8.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel8.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel8.Name = "MaterialLabel8"
        '
        'MaterialLabel7
        '
        Me.MaterialLabel7.Depth = 0
        resources.ApplyResources(Me.MaterialLabel7, "MaterialLabel7")
        Me.MaterialLabel7.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel7.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel7.Name = "MaterialLabel7"
        '
        'MaterialLabel6
        '
        Me.MaterialLabel6.Depth = 0
        resources.ApplyResources(Me.MaterialLabel6, "MaterialLabel6")
        Me.MaterialLabel6.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel6.Name = "MaterialLabel6"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        '
        'MuteBtn
        '
        resources.ApplyResources(Me.MuteBtn, "MuteBtn")
        Me.MuteBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MuteBtn.Depth = 0
        Me.MuteBtn.HighEmphasis = True
        Me.MuteBtn.Icon = Global.搞机工具箱.My.Resources.Resources.volume_off
        Me.MuteBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.MuteBtn.Name = "MuteBtn"
        Me.MuteBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MuteBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MuteBtn.UseAccentColor = False
        Me.MuteBtn.UseVisualStyleBackColor = True
        '
        'SCBtn
        '
        resources.ApplyResources(Me.SCBtn, "SCBtn")
        Me.SCBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SCBtn.Depth = 0
        Me.SCBtn.HighEmphasis = True
        Me.SCBtn.Icon = Global.搞机工具箱.My.Resources.Resources.cellphone_screenshot
        Me.SCBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.SCBtn.Name = "SCBtn"
        Me.SCBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SCBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SCBtn.UseAccentColor = False
        Me.SCBtn.UseVisualStyleBackColor = True
        '
        'VolPBtn
        '
        resources.ApplyResources(Me.VolPBtn, "VolPBtn")
        Me.VolPBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.VolPBtn.Depth = 0
        Me.VolPBtn.HighEmphasis = True
        Me.VolPBtn.Icon = Global.搞机工具箱.My.Resources.Resources.volume_plus
        Me.VolPBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.VolPBtn.Name = "VolPBtn"
        Me.VolPBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.VolPBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.VolPBtn.UseAccentColor = False
        Me.VolPBtn.UseVisualStyleBackColor = True
        '
        'VolMBtn
        '
        resources.ApplyResources(Me.VolMBtn, "VolMBtn")
        Me.VolMBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.VolMBtn.Depth = 0
        Me.VolMBtn.HighEmphasis = True
        Me.VolMBtn.Icon = Global.搞机工具箱.My.Resources.Resources.volume_minus
        Me.VolMBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.VolMBtn.Name = "VolMBtn"
        Me.VolMBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.VolMBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.VolMBtn.UseAccentColor = False
        Me.VolMBtn.UseVisualStyleBackColor = True
        '
        'MulBtn
        '
        resources.ApplyResources(Me.MulBtn, "MulBtn")
        Me.MulBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MulBtn.Depth = 0
        Me.MulBtn.HighEmphasis = True
        Me.MulBtn.Icon = Global.搞机工具箱.My.Resources.Resources.crop_square
        Me.MulBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.MulBtn.Name = "MulBtn"
        Me.MulBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MulBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MulBtn.UseAccentColor = False
        Me.MulBtn.UseVisualStyleBackColor = True
        '
        'LSBtn
        '
        resources.ApplyResources(Me.LSBtn, "LSBtn")
        Me.LSBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.LSBtn.Depth = 0
        Me.LSBtn.HighEmphasis = True
        Me.LSBtn.Icon = Global.搞机工具箱.My.Resources.Resources.lock_outline
        Me.LSBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.LSBtn.Name = "LSBtn"
        Me.LSBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LSBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LSBtn.UseAccentColor = False
        Me.LSBtn.UseVisualStyleBackColor = True
        '
        'BackBtn
        '
        resources.ApplyResources(Me.BackBtn, "BackBtn")
        Me.BackBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BackBtn.Depth = 0
        Me.BackBtn.HighEmphasis = True
        Me.BackBtn.Icon = Global.搞机工具箱.My.Resources.Resources.triangle_outline2
        Me.BackBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BackBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BackBtn.UseAccentColor = False
        Me.BackBtn.UseVisualStyleBackColor = True
        '
        'HomeBtn
        '
        resources.ApplyResources(Me.HomeBtn, "HomeBtn")
        Me.HomeBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HomeBtn.Depth = 0
        Me.HomeBtn.HighEmphasis = True
        Me.HomeBtn.Icon = Global.搞机工具箱.My.Resources.Resources.checkbox_blank_circle_outline
        Me.HomeBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HomeBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HomeBtn.UseAccentColor = False
        Me.HomeBtn.UseVisualStyleBackColor = True
        '
        'MaterialComboBox1
        '
        Me.MaterialComboBox1.AutoResize = False
        Me.MaterialComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialComboBox1.Depth = 0
        Me.MaterialComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.MaterialComboBox1.DropDownHeight = 174
        Me.MaterialComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialComboBox1.DropDownWidth = 121
        resources.ApplyResources(Me.MaterialComboBox1, "MaterialComboBox1")
        Me.MaterialComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialComboBox1.FormattingEnabled = True
        Me.MaterialComboBox1.Items.AddRange(New Object() {resources.GetString("MaterialComboBox1.Items"), resources.GetString("MaterialComboBox1.Items1")})
        Me.MaterialComboBox1.MouseState = MaterialSkin.MouseState.OUT
        Me.MaterialComboBox1.Name = "MaterialComboBox1"
        Me.MaterialComboBox1.StartIndex = 0
        '
        'ChangeDens
        '
        resources.ApplyResources(Me.ChangeDens, "ChangeDens")
        Me.ChangeDens.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeDens.Depth = 0
        Me.ChangeDens.HighEmphasis = True
        Me.ChangeDens.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.ChangeDens.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeDens.Name = "ChangeDens"
        Me.ChangeDens.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeDens.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeDens.UseAccentColor = False
        Me.ChangeDens.UseVisualStyleBackColor = True
        '
        'RestoreDens
        '
        resources.ApplyResources(Me.RestoreDens, "RestoreDens")
        Me.RestoreDens.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RestoreDens.Depth = 0
        Me.RestoreDens.HighEmphasis = True
        Me.RestoreDens.Icon = Global.搞机工具箱.My.Resources.Resources.restore
        Me.RestoreDens.MouseState = MaterialSkin.MouseState.HOVER
        Me.RestoreDens.Name = "RestoreDens"
        Me.RestoreDens.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RestoreDens.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RestoreDens.UseAccentColor = False
        Me.RestoreDens.UseVisualStyleBackColor = True
        '
        'ChangeReso
        '
        resources.ApplyResources(Me.ChangeReso, "ChangeReso")
        Me.ChangeReso.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeReso.Depth = 0
        Me.ChangeReso.HighEmphasis = True
        Me.ChangeReso.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.ChangeReso.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeReso.Name = "ChangeReso"
        Me.ChangeReso.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeReso.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeReso.UseAccentColor = False
        Me.ChangeReso.UseVisualStyleBackColor = True
        '
        'RestoreReso
        '
        resources.ApplyResources(Me.RestoreReso, "RestoreReso")
        Me.RestoreReso.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RestoreReso.Depth = 0
        Me.RestoreReso.HighEmphasis = True
        Me.RestoreReso.Icon = Global.搞机工具箱.My.Resources.Resources.restore
        Me.RestoreReso.MouseState = MaterialSkin.MouseState.HOVER
        Me.RestoreReso.Name = "RestoreReso"
        Me.RestoreReso.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RestoreReso.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RestoreReso.UseAccentColor = False
        Me.RestoreReso.UseVisualStyleBackColor = True
        '
        'DensType
        '
        Me.DensType.AutoResize = False
        Me.DensType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DensType.Depth = 0
        Me.DensType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DensType.DropDownHeight = 174
        Me.DensType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DensType.DropDownWidth = 121
        resources.ApplyResources(Me.DensType, "DensType")
        Me.DensType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DensType.FormattingEnabled = True
        Me.DensType.Items.AddRange(New Object() {resources.GetString("DensType.Items"), resources.GetString("DensType.Items1")})
        Me.DensType.MouseState = MaterialSkin.MouseState.OUT
        Me.DensType.Name = "DensType"
        Me.DensType.StartIndex = 0
        '
        'DensNum
        '
        Me.DensNum.AnimateReadOnly = False
        Me.DensNum.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.DensNum.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.DensNum, "DensNum")
        Me.DensNum.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.DensNum.Depth = 0
        Me.DensNum.HideSelection = True
        Me.DensNum.LeadingIcon = Nothing
        Me.DensNum.MaxLength = 32767
        Me.DensNum.MouseState = MaterialSkin.MouseState.OUT
        Me.DensNum.Name = "DensNum"
        Me.DensNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.DensNum.ReadOnly = False
        Me.DensNum.SelectedText = ""
        Me.DensNum.SelectionLength = 0
        Me.DensNum.SelectionStart = 0
        Me.DensNum.ShortcutsEnabled = True
        Me.DensNum.TabStop = False
        Me.DensNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DensNum.TrailingIcon = Nothing
        Me.DensNum.UseSystemPasswordChar = False
        '
        'ResoX
        '
        Me.ResoX.AnimateReadOnly = False
        Me.ResoX.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ResoX.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.ResoX, "ResoX")
        Me.ResoX.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ResoX.Depth = 0
        Me.ResoX.HideSelection = True
        Me.ResoX.LeadingIcon = Nothing
        Me.ResoX.MaxLength = 32767
        Me.ResoX.MouseState = MaterialSkin.MouseState.OUT
        Me.ResoX.Name = "ResoX"
        Me.ResoX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ResoX.ReadOnly = False
        Me.ResoX.SelectedText = ""
        Me.ResoX.SelectionLength = 0
        Me.ResoX.SelectionStart = 0
        Me.ResoX.ShortcutsEnabled = True
        Me.ResoX.TabStop = False
        Me.ResoX.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ResoX.TrailingIcon = Nothing
        Me.ResoX.UseSystemPasswordChar = False
        '
        'ResoY
        '
        Me.ResoY.AnimateReadOnly = False
        Me.ResoY.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ResoY.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.ResoY, "ResoY")
        Me.ResoY.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ResoY.Depth = 0
        Me.ResoY.HideSelection = True
        Me.ResoY.LeadingIcon = Nothing
        Me.ResoY.MaxLength = 32767
        Me.ResoY.MouseState = MaterialSkin.MouseState.OUT
        Me.ResoY.Name = "ResoY"
        Me.ResoY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ResoY.ReadOnly = False
        Me.ResoY.SelectedText = ""
        Me.ResoY.SelectionLength = 0
        Me.ResoY.SelectionStart = 0
        Me.ResoY.ShortcutsEnabled = True
        Me.ResoY.TabStop = False
        Me.ResoY.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ResoY.TrailingIcon = Nothing
        Me.ResoY.UseSystemPasswordChar = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.MaterialLabel13)
        Me.TabPage3.Controls.Add(Me.MaterialLabel12)
        Me.TabPage3.Controls.Add(Me.MaterialLabel11)
        Me.TabPage3.Controls.Add(Me.CheckButtonROT)
        Me.TabPage3.Controls.Add(Me.StaIconNum2)
        Me.TabPage3.Controls.Add(Me.Killx)
        Me.TabPage3.Controls.Add(Me.MaterialButton3)
        Me.TabPage3.Controls.Add(Me.IconMargin)
        Me.TabPage3.Controls.Add(Me.HideStaIco)
        Me.TabPage3.Controls.Add(Me.MaterialCard2)
        Me.TabPage3.Controls.Add(Me.CheckButtonZEN)
        Me.TabPage3.Controls.Add(Me.CheckButtonBAT)
        Me.TabPage3.Controls.Add(Me.CheckButtonMOBILE)
        Me.TabPage3.Controls.Add(Me.CheckButtonLOC)
        Me.TabPage3.Controls.Add(Me.nfc)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.CheckButtonWLAN)
        Me.TabPage3.Controls.Add(Me.CheckButtonAIR)
        Me.TabPage3.Controls.Add(Me.CheckButtonBT)
        Me.TabPage3.Controls.Add(Me.CheckButtonear)
        Me.TabPage3.Controls.Add(Me.CheckButtoncast)
        Me.TabPage3.Controls.Add(Me.CheckButtonALARM)
        Me.TabPage3.Controls.Add(Me.CheckButtontime)
        Me.TabPage3.Controls.Add(Me.MaterialCard1)
        Me.TabPage3.Controls.Add(Me.ExPkg)
        Me.TabPage3.Controls.Add(Me.ReBoth)
        Me.TabPage3.Controls.Add(Me.HideBoth)
        Me.TabPage3.Controls.Add(Me.HideNav)
        Me.TabPage3.Controls.Add(Me.HideSta)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'MaterialLabel13
        '
        Me.MaterialLabel13.Depth = 0
        resources.ApplyResources(Me.MaterialLabel13, "MaterialLabel13")
        Me.MaterialLabel13.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel13.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel13.Name = "MaterialLabel13"
        '
        'MaterialLabel12
        '
        Me.MaterialLabel12.Depth = 0
        resources.ApplyResources(Me.MaterialLabel12, "MaterialLabel12")
        Me.MaterialLabel12.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel12.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel12.Name = "MaterialLabel12"
        '
        'MaterialLabel11
        '
        Me.MaterialLabel11.Depth = 0
        resources.ApplyResources(Me.MaterialLabel11, "MaterialLabel11")
        Me.MaterialLabel11.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel11.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel11.Name = "MaterialLabel11"
        '
        'CheckButtonROT
        '
        resources.ApplyResources(Me.CheckButtonROT, "CheckButtonROT")
        Me.CheckButtonROT.Depth = 0
        Me.CheckButtonROT.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonROT.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonROT.Name = "CheckButtonROT"
        Me.CheckButtonROT.ReadOnly = False
        Me.CheckButtonROT.Ripple = True
        Me.CheckButtonROT.UseVisualStyleBackColor = True
        '
        'StaIconNum2
        '
        Me.StaIconNum2.AutoResize = False
        Me.StaIconNum2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StaIconNum2.Depth = 0
        Me.StaIconNum2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.StaIconNum2.DropDownHeight = 432
        Me.StaIconNum2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StaIconNum2.DropDownWidth = 121
        resources.ApplyResources(Me.StaIconNum2, "StaIconNum2")
        Me.StaIconNum2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StaIconNum2.FormattingEnabled = True
        Me.StaIconNum2.Items.AddRange(New Object() {resources.GetString("StaIconNum2.Items"), resources.GetString("StaIconNum2.Items1"), resources.GetString("StaIconNum2.Items2"), resources.GetString("StaIconNum2.Items3"), resources.GetString("StaIconNum2.Items4"), resources.GetString("StaIconNum2.Items5"), resources.GetString("StaIconNum2.Items6"), resources.GetString("StaIconNum2.Items7"), resources.GetString("StaIconNum2.Items8")})
        Me.StaIconNum2.MouseState = MaterialSkin.MouseState.OUT
        Me.StaIconNum2.Name = "StaIconNum2"
        Me.StaIconNum2.StartIndex = 0
        '
        'Killx
        '
        resources.ApplyResources(Me.Killx, "Killx")
        Me.Killx.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.Killx.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.Killx.Depth = 0
        Me.Killx.HighEmphasis = True
        Me.Killx.Icon = Global.搞机工具箱.My.Resources.Resources.wifi_strength_3_alert
        Me.Killx.MouseState = MaterialSkin.MouseState.HOVER
        Me.Killx.Name = "Killx"
        Me.Killx.NoAccentTextColor = System.Drawing.Color.Empty
        Me.Killx.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.Killx.UseAccentColor = False
        Me.Killx.UseVisualStyleBackColor = True
        '
        'MaterialButton3
        '
        resources.ApplyResources(Me.MaterialButton3, "MaterialButton3")
        Me.MaterialButton3.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton3.Depth = 0
        Me.MaterialButton3.HighEmphasis = True
        Me.MaterialButton3.Icon = Global.搞机工具箱.My.Resources.Resources.eye_off_outline
        Me.MaterialButton3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton3.Name = "MaterialButton3"
        Me.MaterialButton3.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton3.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton3.UseAccentColor = False
        Me.MaterialButton3.UseVisualStyleBackColor = True
        '
        'IconMargin
        '
        Me.IconMargin.AutoResize = False
        Me.IconMargin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IconMargin.Depth = 0
        Me.IconMargin.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.IconMargin.DropDownHeight = 432
        Me.IconMargin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IconMargin.DropDownWidth = 121
        resources.ApplyResources(Me.IconMargin, "IconMargin")
        Me.IconMargin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IconMargin.FormattingEnabled = True
        Me.IconMargin.Items.AddRange(New Object() {resources.GetString("IconMargin.Items"), resources.GetString("IconMargin.Items1"), resources.GetString("IconMargin.Items2"), resources.GetString("IconMargin.Items3"), resources.GetString("IconMargin.Items4"), resources.GetString("IconMargin.Items5"), resources.GetString("IconMargin.Items6"), resources.GetString("IconMargin.Items7")})
        Me.IconMargin.MouseState = MaterialSkin.MouseState.OUT
        Me.IconMargin.Name = "IconMargin"
        Me.IconMargin.StartIndex = 0
        '
        'HideStaIco
        '
        resources.ApplyResources(Me.HideStaIco, "HideStaIco")
        Me.HideStaIco.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideStaIco.Depth = 0
        Me.HideStaIco.HighEmphasis = True
        Me.HideStaIco.Icon = Global.搞机工具箱.My.Resources.Resources.eye_off_outline
        Me.HideStaIco.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideStaIco.Name = "HideStaIco"
        Me.HideStaIco.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideStaIco.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideStaIco.UseAccentColor = False
        Me.HideStaIco.UseVisualStyleBackColor = True
        '
        'MaterialCard2
        '
        Me.MaterialCard2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard2.Controls.Add(Me.MaterialLabel14)
        Me.MaterialCard2.Depth = 0
        Me.MaterialCard2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard2, "MaterialCard2")
        Me.MaterialCard2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard2.Name = "MaterialCard2"
        '
        'MaterialLabel14
        '
        Me.MaterialLabel14.Depth = 0
        resources.ApplyResources(Me.MaterialLabel14, "MaterialLabel14")
        Me.MaterialLabel14.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.MaterialLabel14.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel14.Name = "MaterialLabel14"
        '
        'CheckButtonZEN
        '
        resources.ApplyResources(Me.CheckButtonZEN, "CheckButtonZEN")
        Me.CheckButtonZEN.Depth = 0
        Me.CheckButtonZEN.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonZEN.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonZEN.Name = "CheckButtonZEN"
        Me.CheckButtonZEN.ReadOnly = False
        Me.CheckButtonZEN.Ripple = True
        Me.CheckButtonZEN.UseVisualStyleBackColor = True
        '
        'CheckButtonBAT
        '
        resources.ApplyResources(Me.CheckButtonBAT, "CheckButtonBAT")
        Me.CheckButtonBAT.Depth = 0
        Me.CheckButtonBAT.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonBAT.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonBAT.Name = "CheckButtonBAT"
        Me.CheckButtonBAT.ReadOnly = False
        Me.CheckButtonBAT.Ripple = True
        Me.CheckButtonBAT.UseVisualStyleBackColor = True
        '
        'CheckButtonMOBILE
        '
        resources.ApplyResources(Me.CheckButtonMOBILE, "CheckButtonMOBILE")
        Me.CheckButtonMOBILE.Depth = 0
        Me.CheckButtonMOBILE.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonMOBILE.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonMOBILE.Name = "CheckButtonMOBILE"
        Me.CheckButtonMOBILE.ReadOnly = False
        Me.CheckButtonMOBILE.Ripple = True
        Me.CheckButtonMOBILE.UseVisualStyleBackColor = True
        '
        'CheckButtonLOC
        '
        resources.ApplyResources(Me.CheckButtonLOC, "CheckButtonLOC")
        Me.CheckButtonLOC.Depth = 0
        Me.CheckButtonLOC.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonLOC.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonLOC.Name = "CheckButtonLOC"
        Me.CheckButtonLOC.ReadOnly = False
        Me.CheckButtonLOC.Ripple = True
        Me.CheckButtonLOC.UseVisualStyleBackColor = True
        '
        'nfc
        '
        resources.ApplyResources(Me.nfc, "nfc")
        Me.nfc.Depth = 0
        Me.nfc.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.nfc.MouseState = MaterialSkin.MouseState.HOVER
        Me.nfc.Name = "nfc"
        Me.nfc.ReadOnly = False
        Me.nfc.Ripple = True
        Me.nfc.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Depth = 0
        Me.CheckBox1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckBox1.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.ReadOnly = False
        Me.CheckBox1.Ripple = True
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckButtonWLAN
        '
        resources.ApplyResources(Me.CheckButtonWLAN, "CheckButtonWLAN")
        Me.CheckButtonWLAN.Depth = 0
        Me.CheckButtonWLAN.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonWLAN.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonWLAN.Name = "CheckButtonWLAN"
        Me.CheckButtonWLAN.ReadOnly = False
        Me.CheckButtonWLAN.Ripple = True
        Me.CheckButtonWLAN.UseVisualStyleBackColor = True
        '
        'CheckButtonAIR
        '
        resources.ApplyResources(Me.CheckButtonAIR, "CheckButtonAIR")
        Me.CheckButtonAIR.Depth = 0
        Me.CheckButtonAIR.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonAIR.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonAIR.Name = "CheckButtonAIR"
        Me.CheckButtonAIR.ReadOnly = False
        Me.CheckButtonAIR.Ripple = True
        Me.CheckButtonAIR.UseVisualStyleBackColor = True
        '
        'CheckButtonBT
        '
        resources.ApplyResources(Me.CheckButtonBT, "CheckButtonBT")
        Me.CheckButtonBT.Depth = 0
        Me.CheckButtonBT.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonBT.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonBT.Name = "CheckButtonBT"
        Me.CheckButtonBT.ReadOnly = False
        Me.CheckButtonBT.Ripple = True
        Me.CheckButtonBT.UseVisualStyleBackColor = True
        '
        'CheckButtonear
        '
        resources.ApplyResources(Me.CheckButtonear, "CheckButtonear")
        Me.CheckButtonear.Depth = 0
        Me.CheckButtonear.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonear.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonear.Name = "CheckButtonear"
        Me.CheckButtonear.ReadOnly = False
        Me.CheckButtonear.Ripple = True
        Me.CheckButtonear.UseVisualStyleBackColor = True
        '
        'CheckButtoncast
        '
        resources.ApplyResources(Me.CheckButtoncast, "CheckButtoncast")
        Me.CheckButtoncast.Depth = 0
        Me.CheckButtoncast.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtoncast.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtoncast.Name = "CheckButtoncast"
        Me.CheckButtoncast.ReadOnly = False
        Me.CheckButtoncast.Ripple = True
        Me.CheckButtoncast.UseVisualStyleBackColor = True
        '
        'CheckButtonALARM
        '
        resources.ApplyResources(Me.CheckButtonALARM, "CheckButtonALARM")
        Me.CheckButtonALARM.Depth = 0
        Me.CheckButtonALARM.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonALARM.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonALARM.Name = "CheckButtonALARM"
        Me.CheckButtonALARM.ReadOnly = False
        Me.CheckButtonALARM.Ripple = True
        Me.CheckButtonALARM.UseVisualStyleBackColor = True
        '
        'CheckButtontime
        '
        resources.ApplyResources(Me.CheckButtontime, "CheckButtontime")
        Me.CheckButtontime.Depth = 0
        Me.CheckButtontime.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtontime.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtontime.Name = "CheckButtontime"
        Me.CheckButtontime.ReadOnly = False
        Me.CheckButtontime.Ripple = True
        Me.CheckButtontime.UseVisualStyleBackColor = True
        '
        'MaterialCard1
        '
        Me.MaterialCard1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard1.Controls.Add(Me.MaterialLabel15)
        Me.MaterialCard1.Depth = 0
        Me.MaterialCard1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard1, "MaterialCard1")
        Me.MaterialCard1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard1.Name = "MaterialCard1"
        '
        'MaterialLabel15
        '
        Me.MaterialLabel15.Depth = 0
        resources.ApplyResources(Me.MaterialLabel15, "MaterialLabel15")
        Me.MaterialLabel15.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.MaterialLabel15.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel15.Name = "MaterialLabel15"
        '
        'ExPkg
        '
        Me.ExPkg.AnimateReadOnly = False
        Me.ExPkg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ExPkg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.ExPkg, "ExPkg")
        Me.ExPkg.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ExPkg.Depth = 0
        Me.ExPkg.HideSelection = True
        Me.ExPkg.LeadingIcon = Nothing
        Me.ExPkg.MaxLength = 32767
        Me.ExPkg.MouseState = MaterialSkin.MouseState.OUT
        Me.ExPkg.Name = "ExPkg"
        Me.ExPkg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ExPkg.ReadOnly = False
        Me.ExPkg.SelectedText = ""
        Me.ExPkg.SelectionLength = 0
        Me.ExPkg.SelectionStart = 0
        Me.ExPkg.ShortcutsEnabled = True
        Me.ExPkg.TabStop = False
        Me.ExPkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ExPkg.TrailingIcon = Nothing
        Me.ExPkg.UseSystemPasswordChar = False
        '
        'ReBoth
        '
        resources.ApplyResources(Me.ReBoth, "ReBoth")
        Me.ReBoth.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ReBoth.Depth = 0
        Me.ReBoth.HighEmphasis = True
        Me.ReBoth.Icon = Global.搞机工具箱.My.Resources.Resources.eye_outline
        Me.ReBoth.MouseState = MaterialSkin.MouseState.HOVER
        Me.ReBoth.Name = "ReBoth"
        Me.ReBoth.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ReBoth.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ReBoth.UseAccentColor = False
        Me.ReBoth.UseVisualStyleBackColor = True
        '
        'HideBoth
        '
        resources.ApplyResources(Me.HideBoth, "HideBoth")
        Me.HideBoth.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideBoth.Depth = 0
        Me.HideBoth.HighEmphasis = True
        Me.HideBoth.Icon = Global.搞机工具箱.My.Resources.Resources.eye_off_outline
        Me.HideBoth.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideBoth.Name = "HideBoth"
        Me.HideBoth.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideBoth.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideBoth.UseAccentColor = False
        Me.HideBoth.UseVisualStyleBackColor = True
        '
        'HideNav
        '
        resources.ApplyResources(Me.HideNav, "HideNav")
        Me.HideNav.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideNav.Depth = 0
        Me.HideNav.HighEmphasis = True
        Me.HideNav.Icon = Global.搞机工具箱.My.Resources.Resources.eye_off_outline
        Me.HideNav.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideNav.Name = "HideNav"
        Me.HideNav.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideNav.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideNav.UseAccentColor = False
        Me.HideNav.UseVisualStyleBackColor = True
        '
        'HideSta
        '
        resources.ApplyResources(Me.HideSta, "HideSta")
        Me.HideSta.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideSta.Depth = 0
        Me.HideSta.HighEmphasis = True
        Me.HideSta.Icon = Global.搞机工具箱.My.Resources.Resources.eye_off_outline
        Me.HideSta.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideSta.Name = "HideSta"
        Me.HideSta.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideSta.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideSta.UseAccentColor = False
        Me.HideSta.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.Controls.Add(Me.Label14)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.Label15)
        Me.TabPage10.Controls.Add(Me.MaterialCard13)
        Me.TabPage10.Controls.Add(Me.MaterialButton12)
        Me.TabPage10.Controls.Add(Me.MaterialCard9)
        Me.TabPage10.Controls.Add(Me.MaterialCard4)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        '
        'Label14
        '
        Me.Label14.Depth = 0
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.Label14.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label14.Name = "Label14"
        '
        'Label36
        '
        Me.Label36.Depth = 0
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.Label36.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label36.Name = "Label36"
        '
        'Label15
        '
        Me.Label15.Depth = 0
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.Label15.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label15.Name = "Label15"
        '
        'MaterialCard13
        '
        Me.MaterialCard13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard13.Controls.Add(Me.SetACCharge)
        Me.MaterialCard13.Controls.Add(Me.SetUSBCharge)
        Me.MaterialCard13.Controls.Add(Me.RestoreBat)
        Me.MaterialCard13.Controls.Add(Me.SetWirelessCharge)
        Me.MaterialCard13.Controls.Add(Me.SetNoCharge)
        Me.MaterialCard13.Controls.Add(Me.ChangeBatVol)
        Me.MaterialCard13.Controls.Add(Me.BatVol)
        Me.MaterialCard13.Controls.Add(Me.ChangeBatPer)
        Me.MaterialCard13.Controls.Add(Me.BatPer)
        Me.MaterialCard13.Depth = 0
        Me.MaterialCard13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard13, "MaterialCard13")
        Me.MaterialCard13.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard13.Name = "MaterialCard13"
        '
        'SetACCharge
        '
        resources.ApplyResources(Me.SetACCharge, "SetACCharge")
        Me.SetACCharge.Depth = 0
        Me.SetACCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetACCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetACCharge.Name = "SetACCharge"
        Me.SetACCharge.Ripple = True
        Me.SetACCharge.UseVisualStyleBackColor = True
        '
        'SetUSBCharge
        '
        resources.ApplyResources(Me.SetUSBCharge, "SetUSBCharge")
        Me.SetUSBCharge.Depth = 0
        Me.SetUSBCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetUSBCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetUSBCharge.Name = "SetUSBCharge"
        Me.SetUSBCharge.Ripple = True
        Me.SetUSBCharge.UseVisualStyleBackColor = True
        '
        'RestoreBat
        '
        resources.ApplyResources(Me.RestoreBat, "RestoreBat")
        Me.RestoreBat.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RestoreBat.Depth = 0
        Me.RestoreBat.HighEmphasis = True
        Me.RestoreBat.Icon = Global.搞机工具箱.My.Resources.Resources.restore
        Me.RestoreBat.MouseState = MaterialSkin.MouseState.HOVER
        Me.RestoreBat.Name = "RestoreBat"
        Me.RestoreBat.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RestoreBat.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RestoreBat.UseAccentColor = False
        Me.RestoreBat.UseVisualStyleBackColor = True
        '
        'SetWirelessCharge
        '
        resources.ApplyResources(Me.SetWirelessCharge, "SetWirelessCharge")
        Me.SetWirelessCharge.Depth = 0
        Me.SetWirelessCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetWirelessCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetWirelessCharge.Name = "SetWirelessCharge"
        Me.SetWirelessCharge.Ripple = True
        Me.SetWirelessCharge.UseVisualStyleBackColor = True
        '
        'SetNoCharge
        '
        resources.ApplyResources(Me.SetNoCharge, "SetNoCharge")
        Me.SetNoCharge.Depth = 0
        Me.SetNoCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetNoCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetNoCharge.Name = "SetNoCharge"
        Me.SetNoCharge.Ripple = True
        Me.SetNoCharge.UseVisualStyleBackColor = True
        '
        'ChangeBatVol
        '
        resources.ApplyResources(Me.ChangeBatVol, "ChangeBatVol")
        Me.ChangeBatVol.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeBatVol.Depth = 0
        Me.ChangeBatVol.HighEmphasis = True
        Me.ChangeBatVol.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.ChangeBatVol.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeBatVol.Name = "ChangeBatVol"
        Me.ChangeBatVol.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeBatVol.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeBatVol.UseAccentColor = False
        Me.ChangeBatVol.UseVisualStyleBackColor = True
        '
        'BatVol
        '
        Me.BatVol.AnimateReadOnly = False
        Me.BatVol.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.BatVol.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.BatVol, "BatVol")
        Me.BatVol.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.BatVol.Depth = 0
        Me.BatVol.HideSelection = True
        Me.BatVol.LeadingIcon = Nothing
        Me.BatVol.MaxLength = 32767
        Me.BatVol.MouseState = MaterialSkin.MouseState.OUT
        Me.BatVol.Name = "BatVol"
        Me.BatVol.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.BatVol.ReadOnly = False
        Me.BatVol.SelectedText = ""
        Me.BatVol.SelectionLength = 0
        Me.BatVol.SelectionStart = 0
        Me.BatVol.ShortcutsEnabled = True
        Me.BatVol.TabStop = False
        Me.BatVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BatVol.TrailingIcon = Nothing
        Me.BatVol.UseSystemPasswordChar = False
        '
        'ChangeBatPer
        '
        resources.ApplyResources(Me.ChangeBatPer, "ChangeBatPer")
        Me.ChangeBatPer.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeBatPer.Depth = 0
        Me.ChangeBatPer.HighEmphasis = True
        Me.ChangeBatPer.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.ChangeBatPer.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeBatPer.Name = "ChangeBatPer"
        Me.ChangeBatPer.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeBatPer.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeBatPer.UseAccentColor = False
        Me.ChangeBatPer.UseVisualStyleBackColor = True
        '
        'BatPer
        '
        Me.BatPer.AnimateReadOnly = False
        Me.BatPer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.BatPer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.BatPer, "BatPer")
        Me.BatPer.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.BatPer.Depth = 0
        Me.BatPer.HideSelection = True
        Me.BatPer.LeadingIcon = Nothing
        Me.BatPer.MaxLength = 32767
        Me.BatPer.MouseState = MaterialSkin.MouseState.OUT
        Me.BatPer.Name = "BatPer"
        Me.BatPer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.BatPer.ReadOnly = False
        Me.BatPer.SelectedText = ""
        Me.BatPer.SelectionLength = 0
        Me.BatPer.SelectionStart = 0
        Me.BatPer.ShortcutsEnabled = True
        Me.BatPer.TabStop = False
        Me.BatPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BatPer.TrailingIcon = Nothing
        Me.BatPer.UseSystemPasswordChar = False
        '
        'MaterialButton12
        '
        resources.ApplyResources(Me.MaterialButton12, "MaterialButton12")
        Me.MaterialButton12.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton12.Depth = 0
        Me.MaterialButton12.HighEmphasis = True
        Me.MaterialButton12.Icon = Global.搞机工具箱.My.Resources.Resources.play
        Me.MaterialButton12.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton12.Name = "MaterialButton12"
        Me.MaterialButton12.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton12.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton12.UseAccentColor = False
        Me.MaterialButton12.UseVisualStyleBackColor = True
        '
        'MaterialCard9
        '
        Me.MaterialCard9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard9.Controls.Add(Me.RecordTemp)
        Me.MaterialCard9.Controls.Add(Me.MaterialLabel16)
        Me.MaterialCard9.Controls.Add(Me.SampleBat)
        Me.MaterialCard9.Controls.Add(Me.BatStaStart)
        Me.MaterialCard9.Controls.Add(Me.batSta)
        Me.MaterialCard9.Depth = 0
        Me.MaterialCard9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard9, "MaterialCard9")
        Me.MaterialCard9.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard9.Name = "MaterialCard9"
        '
        'RecordTemp
        '
        Me.RecordTemp.Depth = 0
        resources.ApplyResources(Me.RecordTemp, "RecordTemp")
        Me.RecordTemp.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.RecordTemp.MouseState = MaterialSkin.MouseState.HOVER
        Me.RecordTemp.Name = "RecordTemp"
        Me.RecordTemp.ReadOnly = False
        Me.RecordTemp.Ripple = True
        Me.RecordTemp.UseVisualStyleBackColor = True
        '
        'MaterialLabel16
        '
        Me.MaterialLabel16.Depth = 0
        resources.ApplyResources(Me.MaterialLabel16, "MaterialLabel16")
        Me.MaterialLabel16.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.MaterialLabel16.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel16.Name = "MaterialLabel16"
        '
        'SampleBat
        '
        Me.SampleBat.AutoResize = False
        Me.SampleBat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SampleBat.Depth = 0
        Me.SampleBat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.SampleBat.DropDownHeight = 176
        Me.SampleBat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SampleBat.DropDownWidth = 121
        resources.ApplyResources(Me.SampleBat, "SampleBat")
        Me.SampleBat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SampleBat.FormattingEnabled = True
        Me.SampleBat.Items.AddRange(New Object() {resources.GetString("SampleBat.Items"), resources.GetString("SampleBat.Items1"), resources.GetString("SampleBat.Items2"), resources.GetString("SampleBat.Items3"), resources.GetString("SampleBat.Items4"), resources.GetString("SampleBat.Items5")})
        Me.SampleBat.MouseState = MaterialSkin.MouseState.OUT
        Me.SampleBat.Name = "SampleBat"
        Me.SampleBat.StartIndex = 1
        Me.SampleBat.UseTallSize = False
        '
        'BatStaStart
        '
        resources.ApplyResources(Me.BatStaStart, "BatStaStart")
        Me.BatStaStart.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BatStaStart.Depth = 0
        Me.BatStaStart.HighEmphasis = True
        Me.BatStaStart.Icon = Global.搞机工具箱.My.Resources.Resources.play
        Me.BatStaStart.MouseState = MaterialSkin.MouseState.HOVER
        Me.BatStaStart.Name = "BatStaStart"
        Me.BatStaStart.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BatStaStart.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BatStaStart.UseAccentColor = False
        Me.BatStaStart.UseVisualStyleBackColor = True
        '
        'batSta
        '
        Me.batSta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.batSta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.batSta.Depth = 0
        resources.ApplyResources(Me.batSta, "batSta")
        Me.batSta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.batSta.MouseState = MaterialSkin.MouseState.HOVER
        Me.batSta.Name = "batSta"
        Me.batSta.ReadOnly = True
        '
        'MaterialCard4
        '
        Me.MaterialCard4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard4.Controls.Add(Me.MaterialButton11)
        Me.MaterialCard4.Controls.Add(Me.BatReadInfo)
        Me.MaterialCard4.Controls.Add(Me.BatSpec)
        Me.MaterialCard4.Controls.Add(Me.MaterialDivider6)
        Me.MaterialCard4.Depth = 0
        Me.MaterialCard4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard4, "MaterialCard4")
        Me.MaterialCard4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard4.Name = "MaterialCard4"
        '
        'MaterialButton11
        '
        resources.ApplyResources(Me.MaterialButton11, "MaterialButton11")
        Me.MaterialButton11.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton11.Depth = 0
        Me.MaterialButton11.HighEmphasis = True
        Me.MaterialButton11.Icon = Global.搞机工具箱.My.Resources.Resources.refresh
        Me.MaterialButton11.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton11.Name = "MaterialButton11"
        Me.MaterialButton11.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton11.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton11.UseAccentColor = False
        Me.MaterialButton11.UseVisualStyleBackColor = True
        '
        'BatReadInfo
        '
        Me.BatReadInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatReadInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BatReadInfo.Depth = 0
        resources.ApplyResources(Me.BatReadInfo, "BatReadInfo")
        Me.BatReadInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BatReadInfo.MouseState = MaterialSkin.MouseState.HOVER
        Me.BatReadInfo.Name = "BatReadInfo"
        Me.BatReadInfo.ReadOnly = True
        '
        'BatSpec
        '
        Me.BatSpec.Depth = 0
        resources.ApplyResources(Me.BatSpec, "BatSpec")
        Me.BatSpec.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.BatSpec.MouseState = MaterialSkin.MouseState.HOVER
        Me.BatSpec.Name = "BatSpec"
        '
        'MaterialDivider6
        '
        Me.MaterialDivider6.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialDivider6.Depth = 0
        resources.ApplyResources(Me.MaterialDivider6, "MaterialDivider6")
        Me.MaterialDivider6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialDivider6.Name = "MaterialDivider6"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.MaterialLabel25)
        Me.TabPage5.Controls.Add(Me.MaterialLabel26)
        Me.TabPage5.Controls.Add(Me.MaterialLabel27)
        Me.TabPage5.Controls.Add(Me.MaterialLabel28)
        Me.TabPage5.Controls.Add(Me.MaterialLabel29)
        Me.TabPage5.Controls.Add(Me.MaterialLabel24)
        Me.TabPage5.Controls.Add(Me.MaterialLabel23)
        Me.TabPage5.Controls.Add(Me.MaterialLabel22)
        Me.TabPage5.Controls.Add(Me.MaterialLabel21)
        Me.TabPage5.Controls.Add(Me.MaterialLabel20)
        Me.TabPage5.Controls.Add(Me.MaterialLabel19)
        Me.TabPage5.Controls.Add(Me.MaterialLabel18)
        Me.TabPage5.Controls.Add(Me.MaterialLabel17)
        Me.TabPage5.Controls.Add(Me.MaterialButton4)
        Me.TabPage5.Controls.Add(Me.MaterialCard7)
        Me.TabPage5.Controls.Add(Me.AutoLockScreen)
        Me.TabPage5.Controls.Add(Me.LockScrDura)
        Me.TabPage5.Controls.Add(Me.ProgAnmiSlider)
        Me.TabPage5.Controls.Add(Me.DuraAnmiSlider)
        Me.TabPage5.Controls.Add(Me.WinAnmiSlider)
        Me.TabPage5.Controls.Add(Me.MaterialCard6)
        Me.TabPage5.Controls.Add(Me.SysFontSlider)
        Me.TabPage5.Controls.Add(Me.MaterialCard5)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        '
        'MaterialLabel25
        '
        resources.ApplyResources(Me.MaterialLabel25, "MaterialLabel25")
        Me.MaterialLabel25.Depth = 0
        Me.MaterialLabel25.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel25.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel25.Name = "MaterialLabel25"
        '
        'MaterialLabel26
        '
        resources.ApplyResources(Me.MaterialLabel26, "MaterialLabel26")
        Me.MaterialLabel26.Depth = 0
        Me.MaterialLabel26.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel26.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel26.Name = "MaterialLabel26"
        '
        'MaterialLabel27
        '
        resources.ApplyResources(Me.MaterialLabel27, "MaterialLabel27")
        Me.MaterialLabel27.Depth = 0
        Me.MaterialLabel27.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel27.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel27.Name = "MaterialLabel27"
        '
        'MaterialLabel28
        '
        resources.ApplyResources(Me.MaterialLabel28, "MaterialLabel28")
        Me.MaterialLabel28.Depth = 0
        Me.MaterialLabel28.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel28.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel28.Name = "MaterialLabel28"
        '
        'MaterialLabel29
        '
        resources.ApplyResources(Me.MaterialLabel29, "MaterialLabel29")
        Me.MaterialLabel29.Depth = 0
        Me.MaterialLabel29.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel29.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel29.Name = "MaterialLabel29"
        '
        'MaterialLabel24
        '
        resources.ApplyResources(Me.MaterialLabel24, "MaterialLabel24")
        Me.MaterialLabel24.Depth = 0
        Me.MaterialLabel24.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel24.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel24.Name = "MaterialLabel24"
        '
        'MaterialLabel23
        '
        resources.ApplyResources(Me.MaterialLabel23, "MaterialLabel23")
        Me.MaterialLabel23.Depth = 0
        Me.MaterialLabel23.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel23.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel23.Name = "MaterialLabel23"
        '
        'MaterialLabel22
        '
        resources.ApplyResources(Me.MaterialLabel22, "MaterialLabel22")
        Me.MaterialLabel22.Depth = 0
        Me.MaterialLabel22.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel22.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel22.Name = "MaterialLabel22"
        '
        'MaterialLabel21
        '
        resources.ApplyResources(Me.MaterialLabel21, "MaterialLabel21")
        Me.MaterialLabel21.Depth = 0
        Me.MaterialLabel21.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel21.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel21.Name = "MaterialLabel21"
        '
        'MaterialLabel20
        '
        resources.ApplyResources(Me.MaterialLabel20, "MaterialLabel20")
        Me.MaterialLabel20.Depth = 0
        Me.MaterialLabel20.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel20.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel20.Name = "MaterialLabel20"
        '
        'MaterialLabel19
        '
        Me.MaterialLabel19.Depth = 0
        resources.ApplyResources(Me.MaterialLabel19, "MaterialLabel19")
        Me.MaterialLabel19.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel19.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel19.Name = "MaterialLabel19"
        Me.MaterialLabel19.UseAccent = True
        '
        'MaterialLabel18
        '
        Me.MaterialLabel18.Depth = 0
        resources.ApplyResources(Me.MaterialLabel18, "MaterialLabel18")
        Me.MaterialLabel18.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel18.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel18.Name = "MaterialLabel18"
        Me.MaterialLabel18.UseAccent = True
        '
        'MaterialLabel17
        '
        Me.MaterialLabel17.Depth = 0
        resources.ApplyResources(Me.MaterialLabel17, "MaterialLabel17")
        Me.MaterialLabel17.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel17.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel17.Name = "MaterialLabel17"
        Me.MaterialLabel17.UseAccent = True
        '
        'MaterialButton4
        '
        resources.ApplyResources(Me.MaterialButton4, "MaterialButton4")
        Me.MaterialButton4.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton4.Depth = 0
        Me.MaterialButton4.HighEmphasis = True
        Me.MaterialButton4.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.MaterialButton4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton4.Name = "MaterialButton4"
        Me.MaterialButton4.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton4.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton4.UseAccentColor = False
        Me.MaterialButton4.UseVisualStyleBackColor = True
        '
        'MaterialCard7
        '
        Me.MaterialCard7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard7.Controls.Add(Me.LockDuraNow)
        Me.MaterialCard7.Depth = 0
        Me.MaterialCard7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard7, "MaterialCard7")
        Me.MaterialCard7.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard7.Name = "MaterialCard7"
        '
        'LockDuraNow
        '
        Me.LockDuraNow.Depth = 0
        resources.ApplyResources(Me.LockDuraNow, "LockDuraNow")
        Me.LockDuraNow.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.LockDuraNow.HighEmphasis = True
        Me.LockDuraNow.MouseState = MaterialSkin.MouseState.HOVER
        Me.LockDuraNow.Name = "LockDuraNow"
        '
        'AutoLockScreen
        '
        resources.ApplyResources(Me.AutoLockScreen, "AutoLockScreen")
        Me.AutoLockScreen.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.AutoLockScreen.Depth = 0
        Me.AutoLockScreen.HighEmphasis = True
        Me.AutoLockScreen.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.AutoLockScreen.MouseState = MaterialSkin.MouseState.HOVER
        Me.AutoLockScreen.Name = "AutoLockScreen"
        Me.AutoLockScreen.NoAccentTextColor = System.Drawing.Color.Empty
        Me.AutoLockScreen.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.AutoLockScreen.UseAccentColor = False
        Me.AutoLockScreen.UseVisualStyleBackColor = True
        '
        'LockScrDura
        '
        Me.LockScrDura.AnimateReadOnly = False
        Me.LockScrDura.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.LockScrDura.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.LockScrDura, "LockScrDura")
        Me.LockScrDura.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.LockScrDura.Depth = 0
        Me.LockScrDura.HideSelection = True
        Me.LockScrDura.LeadingIcon = Nothing
        Me.LockScrDura.MaxLength = 32767
        Me.LockScrDura.MouseState = MaterialSkin.MouseState.OUT
        Me.LockScrDura.Name = "LockScrDura"
        Me.LockScrDura.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LockScrDura.ReadOnly = False
        Me.LockScrDura.SelectedText = ""
        Me.LockScrDura.SelectionLength = 0
        Me.LockScrDura.SelectionStart = 0
        Me.LockScrDura.ShortcutsEnabled = True
        Me.LockScrDura.TabStop = False
        Me.LockScrDura.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.LockScrDura.TrailingIcon = Nothing
        Me.LockScrDura.UseSystemPasswordChar = False
        '
        'ProgAnmiSlider
        '
        Me.ProgAnmiSlider.Depth = 0
        Me.ProgAnmiSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.ProgAnmiSlider, "ProgAnmiSlider")
        Me.ProgAnmiSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.ProgAnmiSlider.Name = "ProgAnmiSlider"
        Me.ProgAnmiSlider.ShowValue = False
        Me.ProgAnmiSlider.Value = 75
        '
        'DuraAnmiSlider
        '
        Me.DuraAnmiSlider.Depth = 0
        Me.DuraAnmiSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.DuraAnmiSlider, "DuraAnmiSlider")
        Me.DuraAnmiSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.DuraAnmiSlider.Name = "DuraAnmiSlider"
        Me.DuraAnmiSlider.ShowValue = False
        Me.DuraAnmiSlider.Value = 100
        '
        'WinAnmiSlider
        '
        Me.WinAnmiSlider.Depth = 0
        Me.WinAnmiSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.WinAnmiSlider, "WinAnmiSlider")
        Me.WinAnmiSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.WinAnmiSlider.Name = "WinAnmiSlider"
        Me.WinAnmiSlider.ShowValue = False
        Me.WinAnmiSlider.Value = 100
        '
        'MaterialCard6
        '
        Me.MaterialCard6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard6.Controls.Add(Me.AniSpeedP)
        Me.MaterialCard6.Controls.Add(Me.AniSpeedD)
        Me.MaterialCard6.Controls.Add(Me.AniSpeedW)
        Me.MaterialCard6.Depth = 0
        Me.MaterialCard6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard6, "MaterialCard6")
        Me.MaterialCard6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard6.Name = "MaterialCard6"
        '
        'AniSpeedP
        '
        resources.ApplyResources(Me.AniSpeedP, "AniSpeedP")
        Me.AniSpeedP.Depth = 0
        Me.AniSpeedP.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.AniSpeedP.HighEmphasis = True
        Me.AniSpeedP.MouseState = MaterialSkin.MouseState.HOVER
        Me.AniSpeedP.Name = "AniSpeedP"
        '
        'AniSpeedD
        '
        resources.ApplyResources(Me.AniSpeedD, "AniSpeedD")
        Me.AniSpeedD.Depth = 0
        Me.AniSpeedD.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.AniSpeedD.HighEmphasis = True
        Me.AniSpeedD.MouseState = MaterialSkin.MouseState.HOVER
        Me.AniSpeedD.Name = "AniSpeedD"
        '
        'AniSpeedW
        '
        resources.ApplyResources(Me.AniSpeedW, "AniSpeedW")
        Me.AniSpeedW.Depth = 0
        Me.AniSpeedW.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.AniSpeedW.HighEmphasis = True
        Me.AniSpeedW.MouseState = MaterialSkin.MouseState.HOVER
        Me.AniSpeedW.Name = "AniSpeedW"
        '
        'SysFontSlider
        '
        Me.SysFontSlider.Depth = 0
        Me.SysFontSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.SysFontSlider, "SysFontSlider")
        Me.SysFontSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.SysFontSlider.Name = "SysFontSlider"
        Me.SysFontSlider.ShowValue = False
        Me.SysFontSlider.Value = 75
        '
        'MaterialCard5
        '
        Me.MaterialCard5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard5.Controls.Add(Me.FontSetInfo)
        Me.MaterialCard5.Controls.Add(Me.FontInfo)
        Me.MaterialCard5.Depth = 0
        Me.MaterialCard5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard5, "MaterialCard5")
        Me.MaterialCard5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard5.Name = "MaterialCard5"
        '
        'FontSetInfo
        '
        resources.ApplyResources(Me.FontSetInfo, "FontSetInfo")
        Me.FontSetInfo.Depth = 0
        Me.FontSetInfo.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.FontSetInfo.HighEmphasis = True
        Me.FontSetInfo.MouseState = MaterialSkin.MouseState.HOVER
        Me.FontSetInfo.Name = "FontSetInfo"
        '
        'FontInfo
        '
        resources.ApplyResources(Me.FontInfo, "FontInfo")
        Me.FontInfo.Depth = 0
        Me.FontInfo.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.FontInfo.HighEmphasis = True
        Me.FontInfo.MouseState = MaterialSkin.MouseState.HOVER
        Me.FontInfo.Name = "FontInfo"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.MaterialLabel30)
        Me.TabPage6.Controls.Add(Me.MaterialButton14)
        Me.TabPage6.Controls.Add(Me.SAR)
        Me.TabPage6.Controls.Add(Me.Card10)
        Me.TabPage6.Controls.Add(Me.Card9)
        Me.TabPage6.Controls.Add(Me.MaterialCard8)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        '
        'MaterialLabel30
        '
        Me.MaterialLabel30.Depth = 0
        resources.ApplyResources(Me.MaterialLabel30, "MaterialLabel30")
        Me.MaterialLabel30.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel30.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel30.Name = "MaterialLabel30"
        Me.MaterialLabel30.UseAccent = True
        '
        'MaterialButton14
        '
        resources.ApplyResources(Me.MaterialButton14, "MaterialButton14")
        Me.MaterialButton14.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton14.Depth = 0
        Me.MaterialButton14.HighEmphasis = True
        Me.MaterialButton14.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.MaterialButton14.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton14.Name = "MaterialButton14"
        Me.MaterialButton14.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton14.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton14.UseAccentColor = False
        Me.MaterialButton14.UseVisualStyleBackColor = True
        '
        'SAR
        '
        resources.ApplyResources(Me.SAR, "SAR")
        Me.SAR.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SAR.Depth = 0
        Me.SAR.HighEmphasis = True
        Me.SAR.Icon = Global.搞机工具箱.My.Resources.Resources.play
        Me.SAR.MouseState = MaterialSkin.MouseState.HOVER
        Me.SAR.Name = "SAR"
        Me.SAR.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SAR.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SAR.UseAccentColor = False
        Me.SAR.UseVisualStyleBackColor = True
        '
        'Card10
        '
        Me.Card10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Card10.Controls.Add(Me.ScriptSimu)
        Me.Card10.Controls.Add(Me.SysSimu)
        Me.Card10.Controls.Add(Me.SoftSimu)
        Me.Card10.Controls.Add(Me.BtnSimu)
        Me.Card10.Controls.Add(Me.TouchSimu)
        Me.Card10.Controls.Add(Me.MaterialLabel32)
        Me.Card10.Controls.Add(Me.AutoDelay)
        Me.Card10.Depth = 0
        Me.Card10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.Card10, "Card10")
        Me.Card10.MouseState = MaterialSkin.MouseState.HOVER
        Me.Card10.Name = "Card10"
        '
        'ScriptSimu
        '
        resources.ApplyResources(Me.ScriptSimu, "ScriptSimu")
        Me.ScriptSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ScriptSimu.Depth = 0
        Me.ScriptSimu.HighEmphasis = True
        Me.ScriptSimu.Icon = Global.搞机工具箱.My.Resources.Resources.script_text_outline
        Me.ScriptSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.ScriptSimu.Name = "ScriptSimu"
        Me.ScriptSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ScriptSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ScriptSimu.UseAccentColor = False
        Me.ScriptSimu.UseVisualStyleBackColor = True
        '
        'SysSimu
        '
        resources.ApplyResources(Me.SysSimu, "SysSimu")
        Me.SysSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SysSimu.Depth = 0
        Me.SysSimu.HighEmphasis = True
        Me.SysSimu.Icon = Global.搞机工具箱.My.Resources.Resources.cog
        Me.SysSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.SysSimu.Name = "SysSimu"
        Me.SysSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SysSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SysSimu.UseAccentColor = False
        Me.SysSimu.UseVisualStyleBackColor = True
        '
        'SoftSimu
        '
        resources.ApplyResources(Me.SoftSimu, "SoftSimu")
        Me.SoftSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SoftSimu.Depth = 0
        Me.SoftSimu.HighEmphasis = True
        Me.SoftSimu.Icon = Global.搞机工具箱.My.Resources.Resources.package_variant
        Me.SoftSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.SoftSimu.Name = "SoftSimu"
        Me.SoftSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SoftSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SoftSimu.UseAccentColor = False
        Me.SoftSimu.UseVisualStyleBackColor = True
        '
        'BtnSimu
        '
        resources.ApplyResources(Me.BtnSimu, "BtnSimu")
        Me.BtnSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BtnSimu.Depth = 0
        Me.BtnSimu.HighEmphasis = True
        Me.BtnSimu.Icon = Global.搞机工具箱.My.Resources.Resources.keyboard_variant
        Me.BtnSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.BtnSimu.Name = "BtnSimu"
        Me.BtnSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BtnSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BtnSimu.UseAccentColor = False
        Me.BtnSimu.UseVisualStyleBackColor = True
        '
        'TouchSimu
        '
        resources.ApplyResources(Me.TouchSimu, "TouchSimu")
        Me.TouchSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.TouchSimu.Depth = 0
        Me.TouchSimu.HighEmphasis = True
        Me.TouchSimu.Icon = Global.搞机工具箱.My.Resources.Resources.gesture_tap_button
        Me.TouchSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.TouchSimu.Name = "TouchSimu"
        Me.TouchSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.TouchSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.TouchSimu.UseAccentColor = False
        Me.TouchSimu.UseVisualStyleBackColor = True
        '
        'MaterialLabel32
        '
        Me.MaterialLabel32.Depth = 0
        resources.ApplyResources(Me.MaterialLabel32, "MaterialLabel32")
        Me.MaterialLabel32.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel32.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel32.Name = "MaterialLabel32"
        Me.MaterialLabel32.UseAccent = True
        '
        'AutoDelay
        '
        resources.ApplyResources(Me.AutoDelay, "AutoDelay")
        Me.AutoDelay.Depth = 0
        Me.AutoDelay.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.AutoDelay.MouseState = MaterialSkin.MouseState.HOVER
        Me.AutoDelay.Name = "AutoDelay"
        Me.AutoDelay.Ripple = True
        Me.AutoDelay.UseVisualStyleBackColor = True
        '
        'Card9
        '
        Me.Card9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Card9.Controls.Add(Me.MaterialLabel33)
        Me.Card9.Controls.Add(Me.ReFS)
        Me.Card9.Controls.Add(Me.NewScript)
        Me.Card9.Controls.Add(Me.FileBat)
        Me.Card9.Depth = 0
        Me.Card9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.Card9, "Card9")
        Me.Card9.MouseState = MaterialSkin.MouseState.HOVER
        Me.Card9.Name = "Card9"
        '
        'MaterialLabel33
        '
        Me.MaterialLabel33.Depth = 0
        resources.ApplyResources(Me.MaterialLabel33, "MaterialLabel33")
        Me.MaterialLabel33.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel33.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel33.Name = "MaterialLabel33"
        Me.MaterialLabel33.UseAccent = True
        '
        'ReFS
        '
        resources.ApplyResources(Me.ReFS, "ReFS")
        Me.ReFS.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ReFS.Depth = 0
        Me.ReFS.HighEmphasis = True
        Me.ReFS.Icon = Global.搞机工具箱.My.Resources.Resources.restore
        Me.ReFS.MouseState = MaterialSkin.MouseState.HOVER
        Me.ReFS.Name = "ReFS"
        Me.ReFS.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ReFS.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ReFS.UseAccentColor = False
        Me.ReFS.UseVisualStyleBackColor = True
        '
        'NewScript
        '
        resources.ApplyResources(Me.NewScript, "NewScript")
        Me.NewScript.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.NewScript.Depth = 0
        Me.NewScript.HighEmphasis = True
        Me.NewScript.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.NewScript.MouseState = MaterialSkin.MouseState.HOVER
        Me.NewScript.Name = "NewScript"
        Me.NewScript.NoAccentTextColor = System.Drawing.Color.Empty
        Me.NewScript.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.NewScript.UseAccentColor = False
        Me.NewScript.UseVisualStyleBackColor = True
        '
        'FileBat
        '
        resources.ApplyResources(Me.FileBat, "FileBat")
        Me.FileBat.FormattingEnabled = True
        Me.FileBat.Name = "FileBat"
        Me.FileBat.Pattern = "*.*"
        '
        'MaterialCard8
        '
        Me.MaterialCard8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard8.Controls.Add(Me.BatScript)
        Me.MaterialCard8.Controls.Add(Me.MaterialLabel31)
        Me.MaterialCard8.Depth = 0
        Me.MaterialCard8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard8, "MaterialCard8")
        Me.MaterialCard8.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard8.Name = "MaterialCard8"
        '
        'BatScript
        '
        Me.BatScript.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatScript.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BatScript.Depth = 0
        resources.ApplyResources(Me.BatScript, "BatScript")
        Me.BatScript.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BatScript.MouseState = MaterialSkin.MouseState.HOVER
        Me.BatScript.Name = "BatScript"
        '
        'MaterialLabel31
        '
        Me.MaterialLabel31.Depth = 0
        resources.ApplyResources(Me.MaterialLabel31, "MaterialLabel31")
        Me.MaterialLabel31.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel31.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel31.Name = "MaterialLabel31"
        Me.MaterialLabel31.UseAccent = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.MaterialCard10)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        '
        'MaterialCard10
        '
        Me.MaterialCard10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard10.Controls.Add(Me.commandText)
        Me.MaterialCard10.Controls.Add(Me.resultArea)
        Me.MaterialCard10.Depth = 0
        Me.MaterialCard10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard10, "MaterialCard10")
        Me.MaterialCard10.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard10.Name = "MaterialCard10"
        '
        'commandText
        '
        Me.commandText.AnimateReadOnly = False
        Me.commandText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.commandText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.commandText, "commandText")
        Me.commandText.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.commandText.Depth = 0
        Me.commandText.HideSelection = True
        Me.commandText.LeadingIcon = Nothing
        Me.commandText.LeaveOnEnterKey = True
        Me.commandText.MaxLength = 32767
        Me.commandText.MouseState = MaterialSkin.MouseState.OUT
        Me.commandText.Name = "commandText"
        Me.commandText.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.commandText.ReadOnly = False
        Me.commandText.SelectedText = ""
        Me.commandText.SelectionLength = 0
        Me.commandText.SelectionStart = 0
        Me.commandText.ShortcutsEnabled = True
        Me.commandText.TabStop = False
        Me.commandText.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.commandText.TrailingIcon = Nothing
        Me.commandText.UseSystemPasswordChar = False
        Me.commandText.UseTallSize = False
        '
        'resultArea
        '
        Me.resultArea.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.resultArea.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.resultArea, "resultArea")
        Me.resultArea.ForeColor = System.Drawing.Color.Lime
        Me.resultArea.Name = "resultArea"
        Me.resultArea.ReadOnly = True
        Me.resultArea.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.MaterialLabel40)
        Me.TabPage9.Controls.Add(Me.MaterialLabel39)
        Me.TabPage9.Controls.Add(Me.MaterialLabel38)
        Me.TabPage9.Controls.Add(Me.MaterialLabel37)
        Me.TabPage9.Controls.Add(Me.MaterialLabel36)
        Me.TabPage9.Controls.Add(Me.MaterialLabel35)
        Me.TabPage9.Controls.Add(Me.MaterialLabel34)
        Me.TabPage9.Controls.Add(Me.ChangeOpaMinus)
        Me.TabPage9.Controls.Add(Me.ChangeOpaPlus)
        Me.TabPage9.Controls.Add(Me.FreshSpeedBtn)
        Me.TabPage9.Controls.Add(Me.FreshSpeedText)
        Me.TabPage9.Controls.Add(Me.PushToPcDel)
        Me.TabPage9.Controls.Add(Me.PushToPc)
        Me.TabPage9.Controls.Add(Me.ClearOutput)
        Me.TabPage9.Controls.Add(Me.ClearInput)
        Me.TabPage9.Controls.Add(Me.SaveDefPage)
        Me.TabPage9.Controls.Add(Me.DSPI)
        Me.TabPage9.Controls.Add(Me.SavaPath)
        Me.TabPage9.Controls.Add(Me.RePathOnPhone)
        Me.TabPage9.Controls.Add(Me.AllowDg)
        Me.TabPage9.Controls.Add(Me.SwitchTheme)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        '
        'MaterialLabel40
        '
        Me.MaterialLabel40.Depth = 0
        resources.ApplyResources(Me.MaterialLabel40, "MaterialLabel40")
        Me.MaterialLabel40.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel40.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel40.Name = "MaterialLabel40"
        '
        'MaterialLabel39
        '
        Me.MaterialLabel39.Depth = 0
        resources.ApplyResources(Me.MaterialLabel39, "MaterialLabel39")
        Me.MaterialLabel39.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel39.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel39.Name = "MaterialLabel39"
        '
        'MaterialLabel38
        '
        Me.MaterialLabel38.Depth = 0
        resources.ApplyResources(Me.MaterialLabel38, "MaterialLabel38")
        Me.MaterialLabel38.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel38.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel38.Name = "MaterialLabel38"
        '
        'MaterialLabel37
        '
        Me.MaterialLabel37.Depth = 0
        resources.ApplyResources(Me.MaterialLabel37, "MaterialLabel37")
        Me.MaterialLabel37.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel37.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel37.Name = "MaterialLabel37"
        '
        'MaterialLabel36
        '
        Me.MaterialLabel36.Depth = 0
        resources.ApplyResources(Me.MaterialLabel36, "MaterialLabel36")
        Me.MaterialLabel36.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel36.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel36.Name = "MaterialLabel36"
        '
        'MaterialLabel35
        '
        Me.MaterialLabel35.Depth = 0
        resources.ApplyResources(Me.MaterialLabel35, "MaterialLabel35")
        Me.MaterialLabel35.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel35.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel35.Name = "MaterialLabel35"
        '
        'MaterialLabel34
        '
        Me.MaterialLabel34.Depth = 0
        resources.ApplyResources(Me.MaterialLabel34, "MaterialLabel34")
        Me.MaterialLabel34.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel34.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel34.Name = "MaterialLabel34"
        '
        'ChangeOpaMinus
        '
        resources.ApplyResources(Me.ChangeOpaMinus, "ChangeOpaMinus")
        Me.ChangeOpaMinus.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeOpaMinus.Depth = 0
        Me.ChangeOpaMinus.HighEmphasis = True
        Me.ChangeOpaMinus.Icon = Global.搞机工具箱.My.Resources.Resources.remove_16dp_5F6368
        Me.ChangeOpaMinus.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeOpaMinus.Name = "ChangeOpaMinus"
        Me.ChangeOpaMinus.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeOpaMinus.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeOpaMinus.UseAccentColor = False
        Me.ChangeOpaMinus.UseVisualStyleBackColor = True
        '
        'ChangeOpaPlus
        '
        resources.ApplyResources(Me.ChangeOpaPlus, "ChangeOpaPlus")
        Me.ChangeOpaPlus.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeOpaPlus.Depth = 0
        Me.ChangeOpaPlus.HighEmphasis = True
        Me.ChangeOpaPlus.Icon = Global.搞机工具箱.My.Resources.Resources.add_16dp_5F6368
        Me.ChangeOpaPlus.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeOpaPlus.Name = "ChangeOpaPlus"
        Me.ChangeOpaPlus.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeOpaPlus.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeOpaPlus.UseAccentColor = False
        Me.ChangeOpaPlus.UseVisualStyleBackColor = True
        '
        'FreshSpeedBtn
        '
        resources.ApplyResources(Me.FreshSpeedBtn, "FreshSpeedBtn")
        Me.FreshSpeedBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.FreshSpeedBtn.Depth = 0
        Me.FreshSpeedBtn.HighEmphasis = True
        Me.FreshSpeedBtn.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.FreshSpeedBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.FreshSpeedBtn.Name = "FreshSpeedBtn"
        Me.FreshSpeedBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.FreshSpeedBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FreshSpeedBtn.UseAccentColor = False
        Me.FreshSpeedBtn.UseVisualStyleBackColor = True
        '
        'FreshSpeedText
        '
        Me.FreshSpeedText.AnimateReadOnly = False
        Me.FreshSpeedText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.FreshSpeedText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.FreshSpeedText, "FreshSpeedText")
        Me.FreshSpeedText.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.FreshSpeedText.Depth = 0
        Me.FreshSpeedText.HideSelection = True
        Me.FreshSpeedText.LeadingIcon = Nothing
        Me.FreshSpeedText.MaxLength = 32767
        Me.FreshSpeedText.MouseState = MaterialSkin.MouseState.OUT
        Me.FreshSpeedText.Name = "FreshSpeedText"
        Me.FreshSpeedText.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.FreshSpeedText.ReadOnly = False
        Me.FreshSpeedText.SelectedText = ""
        Me.FreshSpeedText.SelectionLength = 0
        Me.FreshSpeedText.SelectionStart = 0
        Me.FreshSpeedText.ShortcutsEnabled = True
        Me.FreshSpeedText.TabStop = False
        Me.FreshSpeedText.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.FreshSpeedText.TrailingIcon = Nothing
        Me.FreshSpeedText.UseSystemPasswordChar = False
        '
        'PushToPcDel
        '
        resources.ApplyResources(Me.PushToPcDel, "PushToPcDel")
        Me.PushToPcDel.Depth = 0
        Me.PushToPcDel.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.PushToPcDel.MouseState = MaterialSkin.MouseState.HOVER
        Me.PushToPcDel.Name = "PushToPcDel"
        Me.PushToPcDel.Ripple = True
        Me.PushToPcDel.UseVisualStyleBackColor = True
        '
        'PushToPc
        '
        resources.ApplyResources(Me.PushToPc, "PushToPc")
        Me.PushToPc.Depth = 0
        Me.PushToPc.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.PushToPc.MouseState = MaterialSkin.MouseState.HOVER
        Me.PushToPc.Name = "PushToPc"
        Me.PushToPc.Ripple = True
        Me.PushToPc.UseVisualStyleBackColor = True
        '
        'ClearOutput
        '
        resources.ApplyResources(Me.ClearOutput, "ClearOutput")
        Me.ClearOutput.Depth = 0
        Me.ClearOutput.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ClearOutput.MouseState = MaterialSkin.MouseState.HOVER
        Me.ClearOutput.Name = "ClearOutput"
        Me.ClearOutput.Ripple = True
        Me.ClearOutput.UseVisualStyleBackColor = True
        '
        'ClearInput
        '
        resources.ApplyResources(Me.ClearInput, "ClearInput")
        Me.ClearInput.Depth = 0
        Me.ClearInput.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ClearInput.MouseState = MaterialSkin.MouseState.HOVER
        Me.ClearInput.Name = "ClearInput"
        Me.ClearInput.Ripple = True
        Me.ClearInput.UseVisualStyleBackColor = True
        '
        'SaveDefPage
        '
        resources.ApplyResources(Me.SaveDefPage, "SaveDefPage")
        Me.SaveDefPage.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SaveDefPage.Depth = 0
        Me.SaveDefPage.HighEmphasis = True
        Me.SaveDefPage.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.SaveDefPage.MouseState = MaterialSkin.MouseState.HOVER
        Me.SaveDefPage.Name = "SaveDefPage"
        Me.SaveDefPage.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SaveDefPage.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SaveDefPage.UseAccentColor = False
        Me.SaveDefPage.UseVisualStyleBackColor = True
        '
        'DSPI
        '
        Me.DSPI.AutoResize = False
        Me.DSPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSPI.Depth = 0
        Me.DSPI.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DSPI.DropDownHeight = 118
        Me.DSPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DSPI.DropDownWidth = 121
        resources.ApplyResources(Me.DSPI, "DSPI")
        Me.DSPI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DSPI.FormattingEnabled = True
        Me.DSPI.Items.AddRange(New Object() {resources.GetString("DSPI.Items"), resources.GetString("DSPI.Items1"), resources.GetString("DSPI.Items2"), resources.GetString("DSPI.Items3"), resources.GetString("DSPI.Items4"), resources.GetString("DSPI.Items5"), resources.GetString("DSPI.Items6"), resources.GetString("DSPI.Items7")})
        Me.DSPI.MouseState = MaterialSkin.MouseState.OUT
        Me.DSPI.Name = "DSPI"
        Me.DSPI.StartIndex = 6
        Me.DSPI.UseTallSize = False
        '
        'SavaPath
        '
        resources.ApplyResources(Me.SavaPath, "SavaPath")
        Me.SavaPath.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SavaPath.Depth = 0
        Me.SavaPath.HighEmphasis = True
        Me.SavaPath.Icon = Global.搞机工具箱.My.Resources.Resources.check
        Me.SavaPath.MouseState = MaterialSkin.MouseState.HOVER
        Me.SavaPath.Name = "SavaPath"
        Me.SavaPath.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SavaPath.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SavaPath.UseAccentColor = False
        Me.SavaPath.UseVisualStyleBackColor = True
        '
        'RePathOnPhone
        '
        Me.RePathOnPhone.AnimateReadOnly = False
        Me.RePathOnPhone.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.RePathOnPhone.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.RePathOnPhone, "RePathOnPhone")
        Me.RePathOnPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.RePathOnPhone.Depth = 0
        Me.RePathOnPhone.HideSelection = True
        Me.RePathOnPhone.LeadingIcon = Nothing
        Me.RePathOnPhone.MaxLength = 32767
        Me.RePathOnPhone.MouseState = MaterialSkin.MouseState.OUT
        Me.RePathOnPhone.Name = "RePathOnPhone"
        Me.RePathOnPhone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.RePathOnPhone.ReadOnly = False
        Me.RePathOnPhone.SelectedText = ""
        Me.RePathOnPhone.SelectionLength = 0
        Me.RePathOnPhone.SelectionStart = 0
        Me.RePathOnPhone.ShortcutsEnabled = True
        Me.RePathOnPhone.TabStop = False
        Me.RePathOnPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RePathOnPhone.TrailingIcon = Nothing
        Me.RePathOnPhone.UseSystemPasswordChar = False
        '
        'AllowDg
        '
        resources.ApplyResources(Me.AllowDg, "AllowDg")
        Me.AllowDg.Depth = 0
        Me.AllowDg.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.AllowDg.MouseState = MaterialSkin.MouseState.HOVER
        Me.AllowDg.Name = "AllowDg"
        Me.AllowDg.Ripple = True
        Me.AllowDg.UseVisualStyleBackColor = True
        '
        'SwitchTheme
        '
        resources.ApplyResources(Me.SwitchTheme, "SwitchTheme")
        Me.SwitchTheme.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SwitchTheme.Depth = 0
        Me.SwitchTheme.HighEmphasis = True
        Me.SwitchTheme.Icon = Global.搞机工具箱.My.Resources.Resources.swap_horizontal
        Me.SwitchTheme.MouseState = MaterialSkin.MouseState.HOVER
        Me.SwitchTheme.Name = "SwitchTheme"
        Me.SwitchTheme.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SwitchTheme.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SwitchTheme.UseAccentColor = False
        Me.SwitchTheme.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Controls.Add(Me.MaterialLabel51)
        Me.TabPage8.Controls.Add(Me.MaterialLabel50)
        Me.TabPage8.Controls.Add(Me.MaterialLabel45)
        Me.TabPage8.Controls.Add(Me.MaterialLabel44)
        Me.TabPage8.Controls.Add(Me.MaterialLabel43)
        Me.TabPage8.Controls.Add(Me.MaterialLabel41)
        Me.TabPage8.Controls.Add(Me.MaterialCard15)
        Me.TabPage8.Controls.Add(Me.MaterialCard14)
        Me.TabPage8.Controls.Add(Me.MaterialButton10)
        Me.TabPage8.Controls.Add(Me.MaterialCard12)
        Me.TabPage8.Controls.Add(Me.Label50)
        Me.TabPage8.Controls.Add(Me.MaterialCard11)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        '
        'MaterialLabel51
        '
        Me.MaterialLabel51.Depth = 0
        resources.ApplyResources(Me.MaterialLabel51, "MaterialLabel51")
        Me.MaterialLabel51.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel51.Name = "MaterialLabel51"
        Me.MaterialLabel51.UseAccent = True
        '
        'MaterialLabel50
        '
        Me.MaterialLabel50.BackColor = System.Drawing.Color.Maroon
        Me.MaterialLabel50.Depth = 0
        resources.ApplyResources(Me.MaterialLabel50, "MaterialLabel50")
        Me.MaterialLabel50.FontType = MaterialSkin.MaterialSkinManager.fontType.Subtitle1
        Me.MaterialLabel50.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MaterialLabel50.HighEmphasis = True
        Me.MaterialLabel50.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel50.Name = "MaterialLabel50"
        Me.MaterialLabel50.UseAccent = True
        '
        'MaterialLabel45
        '
        Me.MaterialLabel45.Depth = 0
        resources.ApplyResources(Me.MaterialLabel45, "MaterialLabel45")
        Me.MaterialLabel45.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel45.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel45.Name = "MaterialLabel45"
        '
        'MaterialLabel44
        '
        Me.MaterialLabel44.Depth = 0
        resources.ApplyResources(Me.MaterialLabel44, "MaterialLabel44")
        Me.MaterialLabel44.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel44.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel44.Name = "MaterialLabel44"
        '
        'MaterialLabel43
        '
        Me.MaterialLabel43.Depth = 0
        resources.ApplyResources(Me.MaterialLabel43, "MaterialLabel43")
        Me.MaterialLabel43.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel43.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel43.Name = "MaterialLabel43"
        '
        'MaterialLabel41
        '
        Me.MaterialLabel41.Depth = 0
        resources.ApplyResources(Me.MaterialLabel41, "MaterialLabel41")
        Me.MaterialLabel41.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.MaterialLabel41.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel41.Name = "MaterialLabel41"
        '
        'MaterialCard15
        '
        Me.MaterialCard15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard15.Controls.Add(Me.Label57)
        Me.MaterialCard15.Depth = 0
        Me.MaterialCard15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard15, "MaterialCard15")
        Me.MaterialCard15.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard15.Name = "MaterialCard15"
        '
        'Label57
        '
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label57.Depth = 0
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.FontType = MaterialSkin.MaterialSkinManager.fontType.H5
        Me.Label57.HighEmphasis = True
        Me.Label57.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label57.Name = "Label57"
        '
        'MaterialCard14
        '
        Me.MaterialCard14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard14.Controls.Add(Me.MaterialLabel52)
        Me.MaterialCard14.Controls.Add(Me.Label59)
        Me.MaterialCard14.Controls.Add(Me.Label55)
        Me.MaterialCard14.Controls.Add(Me.Label60)
        Me.MaterialCard14.Controls.Add(Me.Label53)
        Me.MaterialCard14.Controls.Add(Me.Label48)
        Me.MaterialCard14.Depth = 0
        Me.MaterialCard14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard14, "MaterialCard14")
        Me.MaterialCard14.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard14.Name = "MaterialCard14"
        '
        'MaterialLabel52
        '
        resources.ApplyResources(Me.MaterialLabel52, "MaterialLabel52")
        Me.MaterialLabel52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaterialLabel52.Depth = 0
        Me.MaterialLabel52.HighEmphasis = True
        Me.MaterialLabel52.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel52.Name = "MaterialLabel52"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label59.Depth = 0
        Me.Label59.HighEmphasis = True
        Me.Label59.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label59.Name = "Label59"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label55.Depth = 0
        Me.Label55.HighEmphasis = True
        Me.Label55.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label55.Name = "Label55"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label60.Depth = 0
        Me.Label60.HighEmphasis = True
        Me.Label60.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label60.Name = "Label60"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label53.Depth = 0
        Me.Label53.HighEmphasis = True
        Me.Label53.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label53.Name = "Label53"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label48.Depth = 0
        Me.Label48.HighEmphasis = True
        Me.Label48.MouseState = MaterialSkin.MouseState.HOVER
        Me.Label48.Name = "Label48"
        '
        'MaterialButton10
        '
        resources.ApplyResources(Me.MaterialButton10, "MaterialButton10")
        Me.MaterialButton10.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton10.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton10.Depth = 0
        Me.MaterialButton10.HighEmphasis = True
        Me.MaterialButton10.Icon = Nothing
        Me.MaterialButton10.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton10.Name = "MaterialButton10"
        Me.MaterialButton10.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton10.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton10.UseAccentColor = False
        Me.MaterialButton10.UseVisualStyleBackColor = True
        '
        'MaterialCard12
        '
        Me.MaterialCard12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard12.Controls.Add(Me.MaterialLabel49)
        Me.MaterialCard12.Depth = 0
        Me.MaterialCard12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard12, "MaterialCard12")
        Me.MaterialCard12.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard12.Name = "MaterialCard12"
        '
        'MaterialLabel49
        '
        Me.MaterialLabel49.Depth = 0
        resources.ApplyResources(Me.MaterialLabel49, "MaterialLabel49")
        Me.MaterialLabel49.FontType = MaterialSkin.MaterialSkinManager.fontType.Button
        Me.MaterialLabel49.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel49.Name = "MaterialLabel49"
        Me.MaterialLabel49.UseAccent = True
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'MaterialCard11
        '
        Me.MaterialCard11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard11.Controls.Add(Me.MaterialLabel48)
        Me.MaterialCard11.Controls.Add(Me.MaterialLabel47)
        Me.MaterialCard11.Controls.Add(Me.MaterialLabel46)
        Me.MaterialCard11.Controls.Add(Me.MaterialLabel42)
        Me.MaterialCard11.Depth = 0
        Me.MaterialCard11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard11, "MaterialCard11")
        Me.MaterialCard11.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard11.Name = "MaterialCard11"
        '
        'MaterialLabel48
        '
        resources.ApplyResources(Me.MaterialLabel48, "MaterialLabel48")
        Me.MaterialLabel48.Depth = 0
        Me.MaterialLabel48.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel48.Name = "MaterialLabel48"
        Me.MaterialLabel48.UseAccent = True
        '
        'MaterialLabel47
        '
        resources.ApplyResources(Me.MaterialLabel47, "MaterialLabel47")
        Me.MaterialLabel47.Depth = 0
        Me.MaterialLabel47.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel47.Name = "MaterialLabel47"
        Me.MaterialLabel47.UseAccent = True
        '
        'MaterialLabel46
        '
        resources.ApplyResources(Me.MaterialLabel46, "MaterialLabel46")
        Me.MaterialLabel46.Depth = 0
        Me.MaterialLabel46.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel46.Name = "MaterialLabel46"
        Me.MaterialLabel46.UseAccent = True
        '
        'MaterialLabel42
        '
        resources.ApplyResources(Me.MaterialLabel42, "MaterialLabel42")
        Me.MaterialLabel42.Depth = 0
        Me.MaterialLabel42.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel42.Name = "MaterialLabel42"
        Me.MaterialLabel42.UseAccent = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "cellphone-screenshot.png")
        Me.ImageList2.Images.SetKeyName(1, "home-outline.png")
        Me.ImageList2.Images.SetKeyName(2, "apps.png")
        Me.ImageList2.Images.SetKeyName(3, "cog-box.png")
        Me.ImageList2.Images.SetKeyName(4, "cogs.png")
        Me.ImageList2.Images.SetKeyName(5, "clock-fast.png")
        Me.ImageList2.Images.SetKeyName(6, "information-outline.png")
        Me.ImageList2.Images.SetKeyName(7, "package-variant-closed.png")
        Me.ImageList2.Images.SetKeyName(8, "format-list-checkbox.png")
        Me.ImageList2.Images.SetKeyName(9, "hexagon-slice-6.png")
        Me.ImageList2.Images.SetKeyName(10, "cellphone.png")
        Me.ImageList2.Images.SetKeyName(11, "overscan.png")
        Me.ImageList2.Images.SetKeyName(12, "hammer-wrench.png")
        Me.ImageList2.Images.SetKeyName(13, "battery-70.png")
        Me.ImageList2.Images.SetKeyName(14, "cog-box.png")
        Me.ImageList2.Images.SetKeyName(15, "console.png")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Multiselect = True
        '
        'TimerBat
        '
        Me.TimerBat.Interval = 1000
        '
        'TimerDiag
        '
        Me.TimerDiag.Interval = 1000
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.MaterialTabControl1)
        Me.DrawerAutoHide = False
        Me.DrawerHighlightWithAccent = False
        Me.DrawerIndicatorWidth = 3
        Me.DrawerIsOpen = True
        Me.DrawerShowIconsWhenHidden = True
        Me.DrawerTabControl = Me.MaterialTabControl1
        Me.DrawerWidth = 155
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_48
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Sizable = False
        Me.MaterialTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.MaterialCard3.ResumeLayout(False)
        Me.MaterialCard3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.MaterialCard2.ResumeLayout(False)
        Me.MaterialCard1.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.MaterialCard13.ResumeLayout(False)
        Me.MaterialCard13.PerformLayout()
        Me.MaterialCard9.ResumeLayout(False)
        Me.MaterialCard4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MaterialCard7.ResumeLayout(False)
        Me.MaterialCard6.ResumeLayout(False)
        Me.MaterialCard6.PerformLayout()
        Me.MaterialCard5.ResumeLayout(False)
        Me.MaterialCard5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Card10.ResumeLayout(False)
        Me.Card10.PerformLayout()
        Me.Card9.ResumeLayout(False)
        Me.MaterialCard8.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.MaterialCard10.ResumeLayout(False)
        Me.MaterialCard10.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.MaterialCard15.ResumeLayout(False)
        Me.MaterialCard14.ResumeLayout(False)
        Me.MaterialCard14.PerformLayout()
        Me.MaterialCard12.ResumeLayout(False)
        Me.MaterialCard11.ResumeLayout(False)
        Me.MaterialCard11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
