Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
#Region "Control Objects using Variables"

#End Region
End Class
