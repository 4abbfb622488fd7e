<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiveUp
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGiveUp))
        Me.RichTextAns = New System.Windows.Forms.RichTextBox()
        Me.picKey = New System.Windows.Forms.PictureBox()
        Me.picWhiteFlag = New System.Windows.Forms.PictureBox()
        Me.picExcel = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        CType(Me.picKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWhiteFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextAns
        '
        Me.RichTextAns.BackColor = System.Drawing.Color.Yellow
        Me.RichTextAns.Location = New System.Drawing.Point(427, 12)
        Me.RichTextAns.Name = "RichTextAns"
        Me.RichTextAns.ReadOnly = True
        Me.RichTextAns.Size = New System.Drawing.Size(222, 85)
        Me.RichTextAns.TabIndex = 0
        Me.RichTextAns.Text = resources.GetString("RichTextAns.Text")
        Me.RichTextAns.Visible = False
        '
        'picKey
        '
        Me.picKey.Image = CType(resources.GetObject("picKey.Image"), System.Drawing.Image)
        Me.picKey.Location = New System.Drawing.Point(227, 12)
        Me.picKey.Name = "picKey"
        Me.picKey.Size = New System.Drawing.Size(194, 143)
        Me.picKey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picKey.TabIndex = 1
        Me.picKey.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picKey, "Least Squares is the KEY to a good solution")
        '
        'picWhiteFlag
        '
        Me.picWhiteFlag.Image = CType(resources.GetObject("picWhiteFlag.Image"), System.Drawing.Image)
        Me.picWhiteFlag.Location = New System.Drawing.Point(12, 12)
        Me.picWhiteFlag.Name = "picWhiteFlag"
        Me.picWhiteFlag.Size = New System.Drawing.Size(209, 143)
        Me.picWhiteFlag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWhiteFlag.TabIndex = 2
        Me.picWhiteFlag.TabStop = False
        '
        'picExcel
        '
        Me.picExcel.Image = CType(resources.GetObject("picExcel.Image"), System.Drawing.Image)
        Me.picExcel.Location = New System.Drawing.Point(314, 161)
        Me.picExcel.Name = "picExcel"
        Me.picExcel.Size = New System.Drawing.Size(335, 274)
        Me.picExcel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picExcel.TabIndex = 3
        Me.picExcel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picExcel, "Image of spreadsheet of Least Squares calculations for Easy level of the game")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 161)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(293, 274)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'frmGiveUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(661, 504)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.picExcel)
        Me.Controls.Add(Me.picWhiteFlag)
        Me.Controls.Add(Me.picKey)
        Me.Controls.Add(Me.RichTextAns)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGiveUp"
        Me.Text = "I Give Up"
        CType(Me.picKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWhiteFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExcel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextAns As System.Windows.Forms.RichTextBox
    Friend WithEvents picKey As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents picWhiteFlag As System.Windows.Forms.PictureBox
    Friend WithEvents picExcel As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
