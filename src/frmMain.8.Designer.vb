Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents nudFactorV2 As NumericUpDown
    Friend WithEvents Label103 As Label
    Friend WithEvents nudOffsetV3 As NumericUpDown
    Friend WithEvents nudFactorV3 As NumericUpDown
    Friend WithEvents Label105 As Label
    Friend WithEvents nudOffsetV4 As NumericUpDown
    Friend WithEvents nudFactorV4 As NumericUpDown
    Friend WithEvents Label119 As Label
    Friend WithEvents nudOffsetI3 As NumericUpDown
    Friend WithEvents nudFactorI3 As NumericUpDown
    Friend WithEvents Label117 As Label
    Friend WithEvents nudOffsetI2 As NumericUpDown
    Friend WithEvents nudFactorI2 As NumericUpDown
End Class
