<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Me.Web8 = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'Web8
        '
        Me.Web8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Web8.Location = New System.Drawing.Point(2, 0)
        Me.Web8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web8.Name = "Web8"
        Me.Web8.ScriptErrorsSuppressed = True
        Me.Web8.Size = New System.Drawing.Size(518, 474)
        Me.Web8.TabIndex = 1
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 472)
        Me.Controls.Add(Me.Web8)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Avisos"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Web8 As System.Windows.Forms.WebBrowser
End Class
