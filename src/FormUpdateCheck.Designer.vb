<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUpdateCheck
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
    'It can Be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelResult = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelResult
        '
        Me.LabelResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelResult.Name = "LabelResult"
        Me.LabelResult.Padding = New System.Windows.Forms.Padding(12)
        Me.LabelResult.TabIndex = 0
        Me.LabelResult.Text = "Checking for program update..."
        Me.LabelResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormUpdateCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 100)
        Me.Controls.Add(Me.LabelResult)
        Me.MaximizeBox = False
        Me.Name = "FormUpdateCheck"
        Me.Text = "Check for Program Update"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelResult As System.Windows.Forms.Label
End Class
