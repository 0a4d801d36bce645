Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpenWebPage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBoxUrl = New System.Windows.Forms.ComboBox()
        Me.OpenUrl = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxUrl
        '
        Me.ComboBoxUrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxUrl.FormattingEnabled = True
        Me.ComboBoxUrl.Location = New System.Drawing.Point(12, 12)
        Me.ComboBoxUrl.Name = "ComboBoxUrl"
        Me.ComboBoxUrl.Size = New System.Drawing.Size(327, 21)
        Me.ComboBoxUrl.TabIndex = 0
        Me.ComboBoxUrl.Text = "http://"
        '
        'OpenUrl
        '
        Me.OpenUrl.Location = New System.Drawing.Point(266, 39)
        Me.OpenUrl.Name = "OpenUrl"
        Me.OpenUrl.Size = New System.Drawing.Size(73, 25)
        Me.OpenUrl.TabIndex = 1
        Me.OpenUrl.Text = "Open"
        Me.OpenUrl.UseVisualStyleBackColor = True
        '
        'OpenWebPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 72)
        Me.Controls.Add(Me.OpenUrl)
        Me.Controls.Add(Me.ComboBoxUrl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "OpenWebPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Open URL"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBoxUrl As System.Windows.Forms.ComboBox
    Friend WithEvents OpenUrl As System.Windows.Forms.Button
End Class
