Partial Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    Friend WithEvents MaterialLabel45 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel44 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel43 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel41 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Label57 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Label59 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Label55 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Label60 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Label53 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Label48 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel49 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel48 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel47 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel46 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel42 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel50 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialLabel51 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents RecordTemp As MaterialSkin.Controls.MaterialCheckbox
    Friend WithEvents MaterialLabel52 As MaterialSkin.Controls.MaterialLabel
End Class
