Partial Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    Friend WithEvents ChangeBatVol As MaterialSkin.Controls.MaterialButton
    Friend WithEvents BatVol As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents ChangeBatPer As MaterialSkin.Controls.MaterialButton
    Friend WithEvents BatPer As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents BatStaStart As MaterialSkin.Controls.MaterialButton
    Friend WithEvents SampleBat As MaterialSkin.Controls.MaterialComboBox
    Friend WithEvents Label54 As Label
    Friend WithEvents LANDebug As MaterialSkin.Controls.MaterialButton
    Friend WithEvents CheckButtonROT As MaterialSkin.Controls.MaterialCheckbox
    Friend WithEvents FBDBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MuteBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents SCBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents VolPBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents VolMBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MulBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents LSBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents BackBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents HomeBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents TimerDiag As Timer
    Friend WithEvents MaterialCard14 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents MaterialCard15 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents FreshSpeedText As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents FreshSpeedBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents ConnText As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents MaterialLabel2 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel1 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents batLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents startuplabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents buildLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents resoLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents socLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents romLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents linuxLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents archLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents serialLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents androidLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents odmLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents modelLabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents brandlabel As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu11Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu10Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu9Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu8Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu7Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu6Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu5Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu4Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu3Data As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents cpu2Data As MaterialSkin.Controls.MaterialLabel

End Class
