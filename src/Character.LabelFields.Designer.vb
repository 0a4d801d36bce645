Partial Class Character
    Inherits System.Windows.Forms.Form

    Friend WithEvents Character2 As System.Windows.Forms.Label
    Friend WithEvents Character3 As System.Windows.Forms.Label
    Friend WithEvents Character4 As System.Windows.Forms.Label
    Friend WithEvents Character5 As System.Windows.Forms.Label
    Friend WithEvents Character15 As System.Windows.Forms.Label
    Friend WithEvents Character14 As System.Windows.Forms.Label
    Friend WithEvents Character13 As System.Windows.Forms.Label
    Friend WithEvents Character12 As System.Windows.Forms.Label
    Friend WithEvents Character11 As System.Windows.Forms.Label
    Friend WithEvents Character25 As System.Windows.Forms.Label
    Friend WithEvents Character24 As System.Windows.Forms.Label
    Friend WithEvents Character23 As System.Windows.Forms.Label
    Friend WithEvents Character22 As System.Windows.Forms.Label
    Friend WithEvents Character21 As System.Windows.Forms.Label
    Friend WithEvents Character35 As System.Windows.Forms.Label
    Friend WithEvents Character34 As System.Windows.Forms.Label
    Friend WithEvents Character33 As System.Windows.Forms.Label
    Friend WithEvents Character32 As System.Windows.Forms.Label
    Friend WithEvents Character31 As System.Windows.Forms.Label
    Friend WithEvents Character45 As System.Windows.Forms.Label
    Friend WithEvents Character44 As System.Windows.Forms.Label
    Friend WithEvents Character43 As System.Windows.Forms.Label
    Friend WithEvents Character42 As System.Windows.Forms.Label
    Friend WithEvents Character41 As System.Windows.Forms.Label
    Friend WithEvents Character50 As System.Windows.Forms.Label
    Friend WithEvents Character49 As System.Windows.Forms.Label
    Friend WithEvents Character48 As System.Windows.Forms.Label
    Friend WithEvents Character47 As System.Windows.Forms.Label
    Friend WithEvents Character46 As System.Windows.Forms.Label
    Friend WithEvents Character40 As System.Windows.Forms.Label
    Friend WithEvents Character39 As System.Windows.Forms.Label
    Friend WithEvents Character38 As System.Windows.Forms.Label
    Friend WithEvents Character37 As System.Windows.Forms.Label
End Class
