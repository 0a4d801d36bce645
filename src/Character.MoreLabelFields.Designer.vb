Partial Class Character
    Inherits System.Windows.Forms.Form

    Friend WithEvents Character36 As System.Windows.Forms.Label
    Friend WithEvents Character30 As System.Windows.Forms.Label
    Friend WithEvents Character29 As System.Windows.Forms.Label
    Friend WithEvents Character28 As System.Windows.Forms.Label
    Friend WithEvents Character27 As System.Windows.Forms.Label
    Friend WithEvents Character26 As System.Windows.Forms.Label
    Friend WithEvents Character20 As System.Windows.Forms.Label
    Friend WithEvents Character19 As System.Windows.Forms.Label
    Friend WithEvents Character18 As System.Windows.Forms.Label
    Friend WithEvents Character17 As System.Windows.Forms.Label
    Friend WithEvents Character16 As System.Windows.Forms.Label
    Friend WithEvents Character10 As System.Windows.Forms.Label
    Friend WithEvents Character9 As System.Windows.Forms.Label
    Friend WithEvents Character8 As System.Windows.Forms.Label
    Friend WithEvents Character7 As System.Windows.Forms.Label
    Friend WithEvents Character6 As System.Windows.Forms.Label
    Friend WithEvents Character100 As System.Windows.Forms.Label
    Friend WithEvents Character56 As System.Windows.Forms.Label
    Friend WithEvents Character80 As System.Windows.Forms.Label
    Friend WithEvents Character79 As System.Windows.Forms.Label
    Friend WithEvents Character78 As System.Windows.Forms.Label
    Friend WithEvents Character77 As System.Windows.Forms.Label
    Friend WithEvents Character76 As System.Windows.Forms.Label
    Friend WithEvents Character70 As System.Windows.Forms.Label
    Friend WithEvents Character69 As System.Windows.Forms.Label
    Friend WithEvents Character68 As System.Windows.Forms.Label
    Friend WithEvents Character67 As System.Windows.Forms.Label
    Friend WithEvents Character66 As System.Windows.Forms.Label
    Friend WithEvents Character60 As System.Windows.Forms.Label
    Friend WithEvents Character59 As System.Windows.Forms.Label
    Friend WithEvents Character58 As System.Windows.Forms.Label
    Friend WithEvents Character57 As System.Windows.Forms.Label
    Friend WithEvents Character75 As System.Windows.Forms.Label
End Class
