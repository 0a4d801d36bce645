' Designer-side partial of a Windows Forms window that declares its labels, panel and close label
' as event-capable fields, plus the component container that Dispose releases.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Character
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Code that touches the controls belongs after the InitializeComponent call, since under the
    ''' designer pattern that is where they are built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' The container is released only on explicit disposal (disposing True), not on the
            ' finalizer path, and it may be Nothing when no components were added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class bind to these labels through Handles clauses.
    ''' </summary>
    Friend WithEvents Character74 As System.Windows.Forms.Label
    Friend WithEvents Character73 As System.Windows.Forms.Label
    Friend WithEvents Character72 As System.Windows.Forms.Label
    Friend WithEvents Character71 As System.Windows.Forms.Label
    Friend WithEvents Character65 As System.Windows.Forms.Label
    Friend WithEvents Character64 As System.Windows.Forms.Label
    Friend WithEvents Character63 As System.Windows.Forms.Label
    Friend WithEvents Character62 As System.Windows.Forms.Label
    Friend WithEvents Character61 As System.Windows.Forms.Label
    Friend WithEvents Character55 As System.Windows.Forms.Label
    Friend WithEvents Character54 As System.Windows.Forms.Label
    Friend WithEvents Character53 As System.Windows.Forms.Label
    Friend WithEvents Character52 As System.Windows.Forms.Label
    Friend WithEvents Character51 As System.Windows.Forms.Label
    Friend WithEvents Character84 As System.Windows.Forms.Label
    Friend WithEvents Character83 As System.Windows.Forms.Label
    Friend WithEvents Character82 As System.Windows.Forms.Label
    Friend WithEvents Character81 As System.Windows.Forms.Label
    Friend WithEvents Character86 As System.Windows.Forms.Label
    Friend WithEvents Character85 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Character1 As System.Windows.Forms.Label
    Friend WithEvents LabelClose As System.Windows.Forms.Label

    ''' <summary>
    ''' Pos starts at 0, the default for an Integer field.
    ''' </summary>
    Private Pos As Integer

End Class
