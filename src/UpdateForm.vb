' Declares a public class that has no members of its own here.
Imports System.Windows.Forms
Public Class UpdateForm

End Class
