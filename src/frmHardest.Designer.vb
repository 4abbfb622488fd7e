<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHardest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHardest))
        Me.LlblInst = New System.Windows.Forms.LinkLabel()
        Me.LblData = New System.Windows.Forms.Label()
        Me.txtEasting = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNorthing = New System.Windows.Forms.TextBox()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCalcH = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCA = New System.Windows.Forms.Label()
        Me.lblVA = New System.Windows.Forms.Label()
        Me.lblCB = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblVB = New System.Windows.Forms.Label()
        Me.lblCC = New System.Windows.Forms.Label()
        Me.lblVC = New System.Windows.Forms.Label()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.lblVD = New System.Windows.Forms.Label()
        Me.lblSumvv = New System.Windows.Forms.Label()
        Me.lblSumvvss = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblAVS = New System.Windows.Forms.Label()
        Me.lblBVS = New System.Windows.Forms.Label()
        Me.lblCVS = New System.Windows.Forms.Label()
        Me.lblDVS = New System.Windows.Forms.Label()
        Me.LinkLblGiveUp = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LlblInst
        '
        Me.LlblInst.AutoSize = True
        Me.LlblInst.Location = New System.Drawing.Point(25, 18)
        Me.LlblInst.Name = "LlblInst"
        Me.LlblInst.Size = New System.Drawing.Size(80, 17)
        Me.LlblInst.TabIndex = 0
        Me.LlblInst.TabStop = True
        Me.LlblInst.Text = "Instructions"
        '
        'LblData
        '
        Me.LblData.AutoSize = True
        Me.LblData.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblData.Location = New System.Drawing.Point(147, 58)
        Me.LblData.Name = "LblData"
        Me.LblData.Size = New System.Drawing.Size(350, 102)
        Me.LblData.TabIndex = 1
        Me.LblData.Text = "Point   East      North      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  A    1240.221   2628.808   6282.323 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  B    6788.672   " & _
            "8328.279   5191.054" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  C    6442.714  12778.966   6182.652" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  D      44.253  14752." & _
            "767   6064.345" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtEasting
        '
        Me.txtEasting.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEasting.ForeColor = System.Drawing.Color.Red
        Me.txtEasting.Location = New System.Drawing.Point(207, 152)
        Me.txtEasting.Name = "txtEasting"
        Me.txtEasting.Size = New System.Drawing.Size(80, 24)
        Me.txtEasting.TabIndex = 0
        Me.txtEasting.Text = "1000.000"
        Me.txtEasting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtEasting, "Easting of T")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(165, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "T"
        '
        'txtNorthing
        '
        Me.txtNorthing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNorthing.ForeColor = System.Drawing.Color.Red
        Me.txtNorthing.Location = New System.Drawing.Point(309, 152)
        Me.txtNorthing.Name = "txtNorthing"
        Me.txtNorthing.Size = New System.Drawing.Size(80, 24)
        Me.txtNorthing.TabIndex = 1
        Me.txtNorthing.Text = "7000.000"
        Me.txtNorthing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtNorthing, "Northing of T")
        '
        'txtS
        '
        Me.txtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS.ForeColor = System.Drawing.Color.Red
        Me.txtS.Location = New System.Drawing.Point(465, 150)
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(47, 24)
        Me.txtS.TabIndex = 3
        Me.txtS.Text = "1.000"
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtS, "Estimate the standard deviation of the distances in metres")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(444, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "s"
        '
        'btnCalcH
        '
        Me.btnCalcH.Location = New System.Drawing.Point(230, 239)
        Me.btnCalcH.Name = "btnCalcH"
        Me.btnCalcH.Size = New System.Drawing.Size(90, 34)
        Me.btnCalcH.TabIndex = 7
        Me.btnCalcH.Text = "Calculate"
        Me.btnCalcH.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(414, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 57)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Observed Distance from T (O)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(512, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 67)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Calculated Distance from T (C)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(621, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 63)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Calculated residual    v= C-O"
        '
        'lblCA
        '
        Me.lblCA.Location = New System.Drawing.Point(500, 72)
        Me.lblCA.Name = "lblCA"
        Me.lblCA.Size = New System.Drawing.Size(80, 17)
        Me.lblCA.TabIndex = 11
        Me.lblCA.Text = "CA"
        Me.lblCA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCA.Visible = False
        '
        'lblVA
        '
        Me.lblVA.Location = New System.Drawing.Point(600, 72)
        Me.lblVA.Name = "lblVA"
        Me.lblVA.Size = New System.Drawing.Size(80, 17)
        Me.lblVA.TabIndex = 12
        Me.lblVA.Text = "VA"
        Me.lblVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVA.Visible = False
        '
        'lblCB
        '
        Me.lblCB.Location = New System.Drawing.Point(500, 90)
        Me.lblCB.Name = "lblCB"
        Me.lblCB.Size = New System.Drawing.Size(80, 17)
        Me.lblCB.TabIndex = 13
        Me.lblCB.Text = "CB"
        Me.lblCB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCB.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(728, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "v/s"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(600, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 39)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Get the v as small as possible"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVB
        '
        Me.lblVB.Location = New System.Drawing.Point(600, 90)
        Me.lblVB.Name = "lblVB"
        Me.lblVB.Size = New System.Drawing.Size(80, 17)
        Me.lblVB.TabIndex = 16
        Me.lblVB.Text = "VB"
        Me.lblVB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVB.Visible = False
        '
        'lblCC
        '
        Me.lblCC.Location = New System.Drawing.Point(500, 108)
        Me.lblCC.Name = "lblCC"
        Me.lblCC.Size = New System.Drawing.Size(80, 17)
        Me.lblCC.TabIndex = 17
        Me.lblCC.Text = "CC"
        Me.lblCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCC.Visible = False
        '
        'lblVC
        '
        Me.lblVC.Location = New System.Drawing.Point(600, 108)
        Me.lblVC.Name = "lblVC"
        Me.lblVC.Size = New System.Drawing.Size(80, 17)
        Me.lblVC.TabIndex = 18
        Me.lblVC.Text = "VC"
        Me.lblVC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVC.Visible = False
        '
        'lblCD
        '
        Me.lblCD.Location = New System.Drawing.Point(500, 126)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(80, 17)
        Me.lblCD.TabIndex = 19
        Me.lblCD.Text = "CD"
        Me.lblCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCD.Visible = False
        '
        'lblVD
        '
        Me.lblVD.Location = New System.Drawing.Point(600, 126)
        Me.lblVD.Name = "lblVD"
        Me.lblVD.Size = New System.Drawing.Size(80, 17)
        Me.lblVD.TabIndex = 20
        Me.lblVD.Text = "VD"
        Me.lblVD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVD.Visible = False
        '
        'lblSumvv
        '
        Me.lblSumvv.AutoSize = True
        Me.lblSumvv.Location = New System.Drawing.Point(680, 227)
        Me.lblSumvv.Name = "lblSumvv"
        Me.lblSumvv.Size = New System.Drawing.Size(48, 17)
        Me.lblSumvv.TabIndex = 21
        Me.lblSumvv.Text = "sumvv"
        Me.lblSumvv.Visible = False
        '
        'lblSumvvss
        '
        Me.lblSumvvss.AutoSize = True
        Me.lblSumvvss.Location = New System.Drawing.Point(680, 267)
        Me.lblSumvvss.Name = "lblSumvvss"
        Me.lblSumvvss.Size = New System.Drawing.Size(64, 17)
        Me.lblSumvvss.TabIndex = 22
        Me.lblSumvvss.Text = "Sumvvss"
        Me.lblSumvvss.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(-1, 430)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(182, 17)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "© 2013     B Syviza, MELVITRA"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(537, 376)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(233, 46)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Q: What should the input standard deviation be for this data?"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 90)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 175)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(183, 179)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(248, 57)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Enter your estimates of the coordinates of T in the boxes above." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then press Calculate button."
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(187, 285)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(272, 137)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(589, 227)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 17)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Your Σv² ="
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(574, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 17)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "and  Σ(v/s)²="
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(562, 304)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(182, 45)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Least squares adjustment gives       Σv² = 0.007"
        '
        'lblAVS
        '
        Me.lblAVS.Location = New System.Drawing.Point(700, 72)
        Me.lblAVS.Name = "lblAVS"
        Me.lblAVS.Size = New System.Drawing.Size(80, 17)
        Me.lblAVS.TabIndex = 32
        Me.lblAVS.Text = "AVS"
        Me.lblAVS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAVS.Visible = False
        '
        'lblBVS
        '
        Me.lblBVS.Location = New System.Drawing.Point(700, 90)
        Me.lblBVS.Name = "lblBVS"
        Me.lblBVS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBVS.Size = New System.Drawing.Size(80, 17)
        Me.lblBVS.TabIndex = 33
        Me.lblBVS.Text = "BVS"
        Me.lblBVS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBVS.Visible = False
        '
        'lblCVS
        '
        Me.lblCVS.Location = New System.Drawing.Point(700, 108)
        Me.lblCVS.Name = "lblCVS"
        Me.lblCVS.Size = New System.Drawing.Size(80, 17)
        Me.lblCVS.TabIndex = 34
        Me.lblCVS.Text = "CVS"
        Me.lblCVS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCVS.Visible = False
        '
        'lblDVS
        '
        Me.lblDVS.Location = New System.Drawing.Point(700, 126)
        Me.lblDVS.Name = "lblDVS"
        Me.lblDVS.Size = New System.Drawing.Size(80, 17)
        Me.lblDVS.TabIndex = 35
        Me.lblDVS.Text = "DVS"
        Me.lblDVS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDVS.Visible = False
        '
        'LinkLblGiveUp
        '
        Me.LinkLblGiveUp.Location = New System.Drawing.Point(12, 285)
        Me.LinkLblGiveUp.Name = "LinkLblGiveUp"
        Me.LinkLblGiveUp.Size = New System.Drawing.Size(117, 44)
        Me.LinkLblGiveUp.TabIndex = 36
        Me.LinkLblGiveUp.TabStop = True
        Me.LinkLblGiveUp.Text = "I give up, show me the answers"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 391)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(169, 23)
        Me.LinkLabel1.TabIndex = 37
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Back to Main Menu"
        '
        'frmHardest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(792, 456)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLblGiveUp)
        Me.Controls.Add(Me.lblDVS)
        Me.Controls.Add(Me.lblCVS)
        Me.Controls.Add(Me.lblBVS)
        Me.Controls.Add(Me.lblAVS)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblSumvvss)
        Me.Controls.Add(Me.lblSumvv)
        Me.Controls.Add(Me.lblVD)
        Me.Controls.Add(Me.lblCD)
        Me.Controls.Add(Me.lblVC)
        Me.Controls.Add(Me.lblCC)
        Me.Controls.Add(Me.lblVB)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblCB)
        Me.Controls.Add(Me.lblVA)
        Me.Controls.Add(Me.lblCA)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCalcH)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.txtNorthing)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtEasting)
        Me.Controls.Add(Me.LblData)
        Me.Controls.Add(Me.LlblInst)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHardest"
        Me.Text = "Hardest Level LSTHG"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LlblInst As System.Windows.Forms.LinkLabel
    Friend WithEvents LblData As System.Windows.Forms.Label
    Friend WithEvents txtEasting As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNorthing As System.Windows.Forms.TextBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCalcH As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCA As System.Windows.Forms.Label
    Friend WithEvents lblVA As System.Windows.Forms.Label
    Friend WithEvents lblCB As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblVB As System.Windows.Forms.Label
    Friend WithEvents lblCC As System.Windows.Forms.Label
    Friend WithEvents lblVC As System.Windows.Forms.Label
    Friend WithEvents lblCD As System.Windows.Forms.Label
    Friend WithEvents lblVD As System.Windows.Forms.Label
    Friend WithEvents lblSumvv As System.Windows.Forms.Label
    Friend WithEvents lblSumvvss As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblAVS As System.Windows.Forms.Label
    Friend WithEvents lblBVS As System.Windows.Forms.Label
    Friend WithEvents lblCVS As System.Windows.Forms.Label
    Friend WithEvents lblDVS As System.Windows.Forms.Label
    Friend WithEvents LinkLblGiveUp As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
