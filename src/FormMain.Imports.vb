#Region "Imports"

Imports System.Drawing.Drawing2D
Imports System.CodeDom.Compiler
Imports FlatTabControl
Imports System.Resources

Imports AxSHDocVw
Imports SHDocVw
Imports mshtml
Imports ExpTreeLib
#End Region


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

End Class
