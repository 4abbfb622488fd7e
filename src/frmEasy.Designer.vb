<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEasy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEasy))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelInst = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelGS = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCA = New System.Windows.Forms.Label()
        Me.lblCB = New System.Windows.Forms.Label()
        Me.lblCC = New System.Windows.Forms.Label()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.lblVA = New System.Windows.Forms.Label()
        Me.lblVB = New System.Windows.Forms.Label()
        Me.lblVC = New System.Windows.Forms.Label()
        Me.lblVD = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblSumvv = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lnklblHelp = New System.Windows.Forms.LinkLabel()
        Me.picPlan = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NumericUpDownN = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownE = New System.Windows.Forms.NumericUpDown()
        Me.lblEmin = New System.Windows.Forms.Label()
        Me.lblEmax = New System.Windows.Forms.Label()
        Me.lblNmax = New System.Windows.Forms.Label()
        Me.txtEasting = New System.Windows.Forms.TextBox()
        Me.txtNorthing = New System.Windows.Forms.TextBox()
        Me.lblNmin = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 37)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 187)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LinkLabelInst
        '
        Me.LinkLabelInst.AutoSize = True
        Me.LinkLabelInst.Location = New System.Drawing.Point(30, 7)
        Me.LinkLabelInst.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabelInst.Name = "LinkLabelInst"
        Me.LinkLabelInst.Size = New System.Drawing.Size(61, 13)
        Me.LinkLabelInst.TabIndex = 1
        Me.LinkLabelInst.TabStop = True
        Me.LinkLabelInst.Text = "Instructions"
        '
        'LinkLabelGS
        '
        Me.LinkLabelGS.AutoSize = True
        Me.LinkLabelGS.Location = New System.Drawing.Point(35, 321)
        Me.LinkLabelGS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabelGS.Name = "LinkLabelGS"
        Me.LinkLabelGS.Size = New System.Drawing.Size(110, 13)
        Me.LinkLabelGS.TabIndex = 2
        Me.LinkLabelGS.TabStop = True
        Me.LinkLabelGS.Text = "About Plan Symbols >"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 456)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 19)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "© 2013   B Syviza, MELVITRA"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(166, 41)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 75)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Point  East  North      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  A     275   840   551 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  B    1125   845   450" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  C     280   255   590" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  D " & _
            "   1190   250   538"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(296, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 46)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Observed Distance from T (O)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(357, 12)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 45)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Calculated Distance from T (C)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(422, 13)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 50)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Calculated residual    v = C - O"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(180, 119)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "T"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(168, 150)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 64)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Use the up down arrows to change coordinates of T and to move it on the graph bel" & _
            "ow." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hold an arrow down to move faster."
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(425, 234)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 176)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(385, 460)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 18)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Q: When should you stop iterating?"
        '
        'lblCA
        '
        Me.lblCA.Location = New System.Drawing.Point(338, 58)
        Me.lblCA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCA.Name = "lblCA"
        Me.lblCA.Size = New System.Drawing.Size(60, 14)
        Me.lblCA.TabIndex = 12
        Me.lblCA.Text = "CA"
        Me.lblCA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCA.Visible = False
        '
        'lblCB
        '
        Me.lblCB.Location = New System.Drawing.Point(338, 72)
        Me.lblCB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCB.Name = "lblCB"
        Me.lblCB.Size = New System.Drawing.Size(60, 14)
        Me.lblCB.TabIndex = 14
        Me.lblCB.Text = "CB"
        Me.lblCB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCB.Visible = False
        '
        'lblCC
        '
        Me.lblCC.Location = New System.Drawing.Point(338, 85)
        Me.lblCC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCC.Name = "lblCC"
        Me.lblCC.Size = New System.Drawing.Size(60, 14)
        Me.lblCC.TabIndex = 18
        Me.lblCC.Text = "CC"
        Me.lblCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCC.Visible = False
        '
        'lblCD
        '
        Me.lblCD.Location = New System.Drawing.Point(338, 99)
        Me.lblCD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(60, 14)
        Me.lblCD.TabIndex = 20
        Me.lblCD.Text = "CD"
        Me.lblCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCD.Visible = False
        '
        'lblVA
        '
        Me.lblVA.Location = New System.Drawing.Point(406, 58)
        Me.lblVA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVA.Name = "lblVA"
        Me.lblVA.Size = New System.Drawing.Size(52, 14)
        Me.lblVA.TabIndex = 22
        Me.lblVA.Text = "VA"
        Me.lblVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVA.Visible = False
        '
        'lblVB
        '
        Me.lblVB.Location = New System.Drawing.Point(406, 72)
        Me.lblVB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVB.Name = "lblVB"
        Me.lblVB.Size = New System.Drawing.Size(52, 14)
        Me.lblVB.TabIndex = 23
        Me.lblVB.Text = "VB"
        Me.lblVB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVB.Visible = False
        '
        'lblVC
        '
        Me.lblVC.Location = New System.Drawing.Point(406, 85)
        Me.lblVC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVC.Name = "lblVC"
        Me.lblVC.Size = New System.Drawing.Size(52, 14)
        Me.lblVC.TabIndex = 24
        Me.lblVC.Text = "VC"
        Me.lblVC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVC.Visible = False
        '
        'lblVD
        '
        Me.lblVD.Location = New System.Drawing.Point(406, 99)
        Me.lblVD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVD.Name = "lblVD"
        Me.lblVD.Size = New System.Drawing.Size(52, 14)
        Me.lblVD.TabIndex = 25
        Me.lblVD.Text = "VD"
        Me.lblVD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVD.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(473, 76)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 32)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Get the v as small as possible"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(439, 159)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Your Σv² ="
        '
        'lblSumvv
        '
        Me.lblSumvv.AutoSize = True
        Me.lblSumvv.Location = New System.Drawing.Point(516, 159)
        Me.lblSumvv.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSumvv.Name = "lblSumvv"
        Me.lblSumvv.Size = New System.Drawing.Size(38, 13)
        Me.lblSumvv.TabIndex = 31
        Me.lblSumvv.Text = "sumvv"
        Me.lblSumvv.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(421, 177)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 37)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Least squares adjustment gives       Σv² = 51.6"
        '
        'lnklblHelp
        '
        Me.lnklblHelp.AutoSize = True
        Me.lnklblHelp.Location = New System.Drawing.Point(116, 7)
        Me.lnklblHelp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lnklblHelp.Name = "lnklblHelp"
        Me.lnklblHelp.Size = New System.Drawing.Size(29, 13)
        Me.lnklblHelp.TabIndex = 33
        Me.lnklblHelp.TabStop = True
        Me.lnklblHelp.Text = "Help"
        '
        'picPlan
        '
        Me.picPlan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picPlan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPlan.Location = New System.Drawing.Point(149, 234)
        Me.picPlan.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.picPlan.Name = "picPlan"
        Me.picPlan.Size = New System.Drawing.Size(250, 200)
        Me.picPlan.TabIndex = 34
        Me.picPlan.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picPlan, "Plan of the site. When you get close it zooms in.")
        '
        'NumericUpDownN
        '
        Me.NumericUpDownN.BackColor = System.Drawing.SystemColors.Info
        Me.NumericUpDownN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownN.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDownN.Location = New System.Drawing.Point(256, 120)
        Me.NumericUpDownN.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDownN.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownN.Name = "NumericUpDownN"
        Me.NumericUpDownN.Size = New System.Drawing.Size(45, 21)
        Me.NumericUpDownN.TabIndex = 35
        Me.NumericUpDownN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownN, "Northing of T")
        Me.NumericUpDownN.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDownE
        '
        Me.NumericUpDownE.BackColor = System.Drawing.SystemColors.Info
        Me.NumericUpDownE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownE.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDownE.Location = New System.Drawing.Point(205, 120)
        Me.NumericUpDownE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDownE.Maximum = New Decimal(New Integer() {1200, 0, 0, 0})
        Me.NumericUpDownE.Name = "NumericUpDownE"
        Me.NumericUpDownE.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDownE.TabIndex = 36
        Me.NumericUpDownE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownE, "Easting of T")
        Me.NumericUpDownE.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'lblEmin
        '
        Me.lblEmin.AutoSize = True
        Me.lblEmin.Location = New System.Drawing.Point(148, 436)
        Me.lblEmin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEmin.Name = "lblEmin"
        Me.lblEmin.Size = New System.Drawing.Size(13, 13)
        Me.lblEmin.TabIndex = 37
        Me.lblEmin.Text = "0"
        '
        'lblEmax
        '
        Me.lblEmax.AutoSize = True
        Me.lblEmax.Location = New System.Drawing.Point(331, 438)
        Me.lblEmax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEmax.Name = "lblEmax"
        Me.lblEmax.Size = New System.Drawing.Size(85, 13)
        Me.lblEmax.TabIndex = 38
        Me.lblEmax.Text = "East →      1250"
        '
        'lblNmax
        '
        Me.lblNmax.AutoSize = True
        Me.lblNmax.BackColor = System.Drawing.Color.Transparent
        Me.lblNmax.Location = New System.Drawing.Point(114, 229)
        Me.lblNmax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNmax.Name = "lblNmax"
        Me.lblNmax.Size = New System.Drawing.Size(31, 39)
        Me.lblNmax.TabIndex = 39
        Me.lblNmax.Text = "1000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "↑"
        Me.lblNmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtEasting
        '
        Me.txtEasting.Location = New System.Drawing.Point(18, 260)
        Me.txtEasting.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.txtEasting.Name = "txtEasting"
        Me.txtEasting.Size = New System.Drawing.Size(50, 20)
        Me.txtEasting.TabIndex = 40
        Me.txtEasting.Visible = False
        '
        'txtNorthing
        '
        Me.txtNorthing.Location = New System.Drawing.Point(18, 283)
        Me.txtNorthing.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.txtNorthing.Name = "txtNorthing"
        Me.txtNorthing.Size = New System.Drawing.Size(50, 20)
        Me.txtNorthing.TabIndex = 41
        Me.txtNorthing.Visible = False
        '
        'lblNmin
        '
        Me.lblNmin.Location = New System.Drawing.Point(116, 415)
        Me.lblNmin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNmin.Name = "lblNmin"
        Me.lblNmin.Size = New System.Drawing.Size(28, 19)
        Me.lblNmin.TabIndex = 42
        Me.lblNmin.Text = "0"
        Me.lblNmin.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(3, 397)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(99, 13)
        Me.LinkLabel1.TabIndex = 43
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Back to Main menu"
        '
        'frmEasy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(574, 484)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblNmin)
        Me.Controls.Add(Me.txtNorthing)
        Me.Controls.Add(Me.txtEasting)
        Me.Controls.Add(Me.lblNmax)
        Me.Controls.Add(Me.lblEmax)
        Me.Controls.Add(Me.lblEmin)
        Me.Controls.Add(Me.NumericUpDownE)
        Me.Controls.Add(Me.NumericUpDownN)
        Me.Controls.Add(Me.picPlan)
        Me.Controls.Add(Me.lnklblHelp)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblSumvv)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblVD)
        Me.Controls.Add(Me.lblVC)
        Me.Controls.Add(Me.lblVB)
        Me.Controls.Add(Me.lblVA)
        Me.Controls.Add(Me.lblCD)
        Me.Controls.Add(Me.lblCC)
        Me.Controls.Add(Me.lblCB)
        Me.Controls.Add(Me.lblCA)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabelGS)
        Me.Controls.Add(Me.LinkLabelInst)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.MaximizeBox = False
        Me.Name = "frmEasy"
        Me.Text = "Least Squares Treasure Hunt Game - Easiest Level"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

 End Sub
 Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
 Friend WithEvents LinkLabelInst As System.Windows.Forms.LinkLabel
 Friend WithEvents LinkLabelGS As System.Windows.Forms.LinkLabel
 Friend WithEvents Label1 As System.Windows.Forms.Label
 Friend WithEvents Label2 As System.Windows.Forms.Label
 Friend WithEvents Label3 As System.Windows.Forms.Label
 Friend WithEvents Label4 As System.Windows.Forms.Label
 Friend WithEvents Label5 As System.Windows.Forms.Label
 Friend WithEvents Label6 As System.Windows.Forms.Label
 Friend WithEvents Label7 As System.Windows.Forms.Label
 Friend WithEvents Label8 As System.Windows.Forms.Label
 Friend WithEvents Label9 As System.Windows.Forms.Label
 Friend WithEvents lblCA As System.Windows.Forms.Label
 Friend WithEvents lblCB As System.Windows.Forms.Label
 Friend WithEvents lblCC As System.Windows.Forms.Label
 Friend WithEvents lblCD As System.Windows.Forms.Label
 Friend WithEvents lblVA As System.Windows.Forms.Label
 Friend WithEvents lblVB As System.Windows.Forms.Label
 Friend WithEvents lblVC As System.Windows.Forms.Label
 Friend WithEvents lblVD As System.Windows.Forms.Label
 Friend WithEvents Label10 As System.Windows.Forms.Label
 Friend WithEvents Label13 As System.Windows.Forms.Label
 Friend WithEvents lblSumvv As System.Windows.Forms.Label
 Friend WithEvents Label15 As System.Windows.Forms.Label
 Friend WithEvents lnklblHelp As System.Windows.Forms.LinkLabel
 Friend WithEvents picPlan As System.Windows.Forms.PictureBox
 Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
 Friend WithEvents NumericUpDownN As System.Windows.Forms.NumericUpDown
 Friend WithEvents NumericUpDownE As System.Windows.Forms.NumericUpDown
 Friend WithEvents lblEmin As System.Windows.Forms.Label
 Friend WithEvents lblEmax As System.Windows.Forms.Label
 Friend WithEvents lblNmax As System.Windows.Forms.Label
 Friend WithEvents txtEasting As System.Windows.Forms.TextBox
 Friend WithEvents txtNorthing As System.Windows.Forms.TextBox
 Friend WithEvents lblNmin As System.Windows.Forms.Label
 Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
