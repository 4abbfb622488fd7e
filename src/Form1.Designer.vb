<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LinkLabelH = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelM = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelE = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBoxTreasureChest = New System.Windows.Forms.PictureBox()
        Me.PictureBoxMELVITRACrest = New System.Windows.Forms.PictureBox()
        Me.LinkLabelWhy = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelAbout = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxTreasureChest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMELVITRACrest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(31, 421)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(182, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "© 2013     B Syviza, MELVITRA"
        '
        'LinkLabelH
        '
        Me.LinkLabelH.AutoSize = True
        Me.LinkLabelH.Location = New System.Drawing.Point(31, 352)
        Me.LinkLabelH.Name = "LinkLabelH"
        Me.LinkLabelH.Size = New System.Drawing.Size(203, 17)
        Me.LinkLabelH.TabIndex = 3
        Me.LinkLabelH.TabStop = True
        Me.LinkLabelH.Text = "Hardest:       Precise Distances"
        '
        'LinkLabelM
        '
        Me.LinkLabelM.AutoSize = True
        Me.LinkLabelM.Location = New System.Drawing.Point(31, 311)
        Me.LinkLabelM.Name = "LinkLabelM"
        Me.LinkLabelM.Size = New System.Drawing.Size(206, 17)
        Me.LinkLabelM.TabIndex = 4
        Me.LinkLabelM.TabStop = True
        Me.LinkLabelM.Text = "Moderate:    Compass Bearings"
        '
        'LinkLabelE
        '
        Me.LinkLabelE.AutoSize = True
        Me.LinkLabelE.Location = New System.Drawing.Point(31, 271)
        Me.LinkLabelE.Name = "LinkLabelE"
        Me.LinkLabelE.Size = New System.Drawing.Size(152, 17)
        Me.LinkLabelE.TabIndex = 5
        Me.LinkLabelE.TabStop = True
        Me.LinkLabelE.Text = "Easiest:        Distances"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 231)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(409, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "There are three levels to this game click on one to start playing:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(422, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(298, 68)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Surveying and Geospatial Engineering" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "School of Civil and Environme" & _
            "ntal Engineering" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NORTHFIELD TECHNICAL INSTITUTE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AUSTRALIA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(561, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 17)
        Me.Label1.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Monotype Corsiva", 25.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(34, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(380, 120)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Least Squares " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Treasure Hunt Game"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxTreasureChest
        '
        Me.PictureBoxTreasureChest.Image = CType(resources.GetObject("PictureBoxTreasureChest.Image"), System.Drawing.Image)
        Me.PictureBoxTreasureChest.Location = New System.Drawing.Point(445, 273)
        Me.PictureBoxTreasureChest.Name = "PictureBoxTreasureChest"
        Me.PictureBoxTreasureChest.Size = New System.Drawing.Size(253, 165)
        Me.PictureBoxTreasureChest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTreasureChest.TabIndex = 10
        Me.PictureBoxTreasureChest.TabStop = False
        '
        'PictureBoxMELVITRACrest
        '
        Me.PictureBoxMELVITRACrest.Image = CType(resources.GetObject("PictureBoxMELVITRACrest.Image"), System.Drawing.Image)
        Me.PictureBoxMELVITRACrest.Location = New System.Drawing.Point(530, 26)
        Me.PictureBoxMELVITRACrest.Name = "PictureBoxMELVITRACrest"
        Me.PictureBoxMELVITRACrest.Size = New System.Drawing.Size(82, 134)
        Me.PictureBoxMELVITRACrest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxMELVITRACrest.TabIndex = 11
        Me.PictureBoxMELVITRACrest.TabStop = False
        '
        'LinkLabelWhy
        '
        Me.LinkLabelWhy.AutoSize = True
        Me.LinkLabelWhy.Location = New System.Drawing.Point(31, 183)
        Me.LinkLabelWhy.Name = "LinkLabelWhy"
        Me.LinkLabelWhy.Size = New System.Drawing.Size(137, 17)
        Me.LinkLabelWhy.TabIndex = 12
        Me.LinkLabelWhy.TabStop = True
        Me.LinkLabelWhy.Text = "Why play the game?"
        '
        'LinkLabelAbout
        '
        Me.LinkLabelAbout.AutoSize = True
        Me.LinkLabelAbout.Location = New System.Drawing.Point(257, 183)
        Me.LinkLabelAbout.Name = "LinkLabelAbout"
        Me.LinkLabelAbout.Size = New System.Drawing.Size(108, 17)
        Me.LinkLabelAbout.TabIndex = 13
        Me.LinkLabelAbout.TabStop = True
        Me.LinkLabelAbout.Text = "About the game"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(286, 271)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 151)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "DRAFT VERSION  FEEDBACK PLEASE"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(732, 453)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LinkLabelAbout)
        Me.Controls.Add(Me.LinkLabelWhy)
        Me.Controls.Add(Me.PictureBoxMELVITRACrest)
        Me.Controls.Add(Me.PictureBoxTreasureChest)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabelE)
        Me.Controls.Add(Me.LinkLabelM)
        Me.Controls.Add(Me.LinkLabelH)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "LSTHG Menu page"
        CType(Me.PictureBoxTreasureChest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMELVITRACrest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelH As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelM As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelE As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTreasureChest As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMELVITRACrest As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelWhy As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
