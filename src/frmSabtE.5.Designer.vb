Partial Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    Public WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents LabelX20 As DevComponents.DotNetBar.LabelX

End Class
