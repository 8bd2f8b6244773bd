<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Me.Web13 = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'Web13
        '
        Me.Web13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Web13.Location = New System.Drawing.Point(2, 0)
        Me.Web13.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web13.Name = "Web13"
        Me.Web13.ScriptErrorsSuppressed = True
        Me.Web13.Size = New System.Drawing.Size(518, 474)
        Me.Web13.TabIndex = 1
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 472)
        Me.Controls.Add(Me.Web13)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guia de Canais"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Web13 As System.Windows.Forms.WebBrowser
End Class
