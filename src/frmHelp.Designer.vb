<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Me.RichTextHelp = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RichTextHelp
        '
        Me.RichTextHelp.BackColor = System.Drawing.Color.White
        Me.RichTextHelp.Location = New System.Drawing.Point(12, 12)
        Me.RichTextHelp.Name = "RichTextHelp"
        Me.RichTextHelp.ReadOnly = True
        Me.RichTextHelp.Size = New System.Drawing.Size(460, 200)
        Me.RichTextHelp.TabIndex = 0
        Me.RichTextHelp.Text = "Getting close to the treasure" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "For each point the residual is v = C - O: the value calculated from your coordinates of T, less the observed value." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "A positive distance residual means T is too far from that point, so move T towards it. A negative one means T is too close, so move T away from it." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Move T to make the largest v smaller, then look at all the residuals again." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Stop when your Σv² matches the least squares value that the level shows."
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 224)
        Me.Controls.Add(Me.RichTextHelp)
        Me.MaximizeBox = False
        Me.Name = "frmHelp"
        Me.Text = "Least Squares Treasure Hunt Game - Help Page"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextHelp As System.Windows.Forms.RichTextBox
End Class
