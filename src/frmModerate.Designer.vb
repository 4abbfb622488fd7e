<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModerate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModerate))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtEasting = New System.Windows.Forms.TextBox()
        Me.txtNorthing = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCalcMod = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblCA = New System.Windows.Forms.Label()
        Me.lblCB = New System.Windows.Forms.Label()
        Me.lblCC = New System.Windows.Forms.Label()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.lblVA = New System.Windows.Forms.Label()
        Me.lblVB = New System.Windows.Forms.Label()
        Me.lblVC = New System.Windows.Forms.Label()
        Me.LblVD = New System.Windows.Forms.Label()
        Me.lblSumvv = New System.Windows.Forms.Label()
        Me.PicMap = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.PicMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtEasting
        '
        Me.txtEasting.ForeColor = System.Drawing.Color.Red
        Me.txtEasting.Location = New System.Drawing.Point(226, 130)
        Me.txtEasting.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.txtEasting.Name = "txtEasting"
        Me.txtEasting.Size = New System.Drawing.Size(45, 20)
        Me.txtEasting.TabIndex = 1
        Me.txtEasting.Text = "1000"
        Me.txtEasting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtEasting, "Enter the Easting of T")
        '
        'txtNorthing
        '
        Me.txtNorthing.ForeColor = System.Drawing.Color.Red
        Me.txtNorthing.Location = New System.Drawing.Point(287, 130)
        Me.txtNorthing.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.txtNorthing.Name = "txtNorthing"
        Me.txtNorthing.Size = New System.Drawing.Size(48, 20)
        Me.txtNorthing.TabIndex = 2
        Me.txtNorthing.Text = "7000"
        Me.txtNorthing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtNorthing, "Enter the Northing of T")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(354, 27)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 47)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Measured Bearing from T (O)"
        Me.ToolTip1.SetToolTip(Me.Label13, "Bearings are in degrees")
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(422, 27)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 45)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Calculated Bearing from T (C)"
        Me.ToolTip1.SetToolTip(Me.Label14, "Bearings are in degrees")
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(492, 27)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 45)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Calculated residual " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v = C-O"
        Me.ToolTip1.SetToolTip(Me.Label15, "Residuals are in degrees")
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(129, 27)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Help"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 384)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "© 2013     J Doe, Example University"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(45, 27)
        Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(61, 13)
        Me.LinkLabel3.TabIndex = 6
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(190, 282)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 91)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(222, 154)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 48)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Type your estimates of the coordinates of T in the boxes provided." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then press Calcul" & _
    "ate button."
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(492, 345)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 52)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Q: What is the role of residuals in Least Squares?"
        '
        'btnCalcMod
        '
        Me.btnCalcMod.Location = New System.Drawing.Point(249, 217)
        Me.btnCalcMod.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnCalcMod.Name = "btnCalcMod"
        Me.btnCalcMod.Size = New System.Drawing.Size(103, 32)
        Me.btnCalcMod.TabIndex = 11
        Me.btnCalcMod.Text = "&Calculate"
        Me.btnCalcMod.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(447, 227)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 28)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Least squares adjustment gives  Σv² = 0.03"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(447, 201)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Your Σv² ="
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(504, 133)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 46)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Get the v as small as possible"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(195, 58)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(238, 70)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Point   East     North" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " A        44     14752     344.5 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " B      6442     1277" & _
    "8      50.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " C      6788      8328      95.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " D      1240      2628     " & _
    "184.0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(198, 130)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = " T"
        '
        'LblCA
        '
        Me.LblCA.Location = New System.Drawing.Point(425, 73)
        Me.LblCA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCA.Name = "LblCA"
        Me.LblCA.Size = New System.Drawing.Size(45, 14)
        Me.LblCA.TabIndex = 23
        Me.LblCA.Text = "CA"
        Me.LblCA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCA.Visible = False
        '
        'lblCB
        '
        Me.lblCB.Location = New System.Drawing.Point(425, 87)
        Me.lblCB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCB.Name = "lblCB"
        Me.lblCB.Size = New System.Drawing.Size(45, 14)
        Me.lblCB.TabIndex = 24
        Me.lblCB.Text = "CB"
        Me.lblCB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCB.Visible = False
        '
        'lblCC
        '
        Me.lblCC.Location = New System.Drawing.Point(426, 101)
        Me.lblCC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCC.Name = "lblCC"
        Me.lblCC.Size = New System.Drawing.Size(45, 14)
        Me.lblCC.TabIndex = 25
        Me.lblCC.Text = "CC"
        Me.lblCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCC.Visible = False
        '
        'lblCD
        '
        Me.lblCD.Location = New System.Drawing.Point(426, 115)
        Me.lblCD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(45, 14)
        Me.lblCD.TabIndex = 26
        Me.lblCD.Text = "CD"
        Me.lblCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCD.Visible = False
        '
        'lblVA
        '
        Me.lblVA.Location = New System.Drawing.Point(496, 73)
        Me.lblVA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVA.Name = "lblVA"
        Me.lblVA.Size = New System.Drawing.Size(45, 14)
        Me.lblVA.TabIndex = 27
        Me.lblVA.Text = "VA"
        Me.lblVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVA.Visible = False
        '
        'lblVB
        '
        Me.lblVB.Location = New System.Drawing.Point(496, 87)
        Me.lblVB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVB.Name = "lblVB"
        Me.lblVB.Size = New System.Drawing.Size(45, 14)
        Me.lblVB.TabIndex = 28
        Me.lblVB.Text = "VB"
        Me.lblVB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVB.Visible = False
        '
        'lblVC
        '
        Me.lblVC.Location = New System.Drawing.Point(496, 101)
        Me.lblVC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVC.Name = "lblVC"
        Me.lblVC.Size = New System.Drawing.Size(45, 14)
        Me.lblVC.TabIndex = 29
        Me.lblVC.Text = "VC"
        Me.lblVC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVC.Visible = False
        '
        'LblVD
        '
        Me.LblVD.Location = New System.Drawing.Point(496, 115)
        Me.LblVD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblVD.Name = "LblVD"
        Me.LblVD.Size = New System.Drawing.Size(45, 14)
        Me.LblVD.TabIndex = 30
        Me.LblVD.Text = "VD"
        Me.LblVD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblVD.Visible = False
        '
        'lblSumvv
        '
        Me.lblSumvv.AutoSize = True
        Me.lblSumvv.Location = New System.Drawing.Point(525, 201)
        Me.lblSumvv.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSumvv.Name = "lblSumvv"
        Me.lblSumvv.Size = New System.Drawing.Size(38, 13)
        Me.lblSumvv.TabIndex = 31
        Me.lblSumvv.Text = "sumvv"
        Me.lblSumvv.Visible = False
        '
        'PicMap
        '
        Me.PicMap.Image = CType(resources.GetObject("PicMap.Image"), System.Drawing.Image)
        Me.PicMap.Location = New System.Drawing.Point(12, 58)
        Me.PicMap.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PicMap.Name = "PicMap"
        Me.PicMap.Size = New System.Drawing.Size(171, 213)
        Me.PicMap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMap.TabIndex = 0
        Me.PicMap.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 335)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(105, 19)
        Me.LinkLabel1.TabIndex = 32
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Back to Main Menu"
        '
        'frmModerate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(611, 417)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblSumvv)
        Me.Controls.Add(Me.LblVD)
        Me.Controls.Add(Me.lblVC)
        Me.Controls.Add(Me.lblVB)
        Me.Controls.Add(Me.lblVA)
        Me.Controls.Add(Me.lblCD)
        Me.Controls.Add(Me.lblCC)
        Me.Controls.Add(Me.lblCB)
        Me.Controls.Add(Me.LblCA)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnCalcMod)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.txtNorthing)
        Me.Controls.Add(Me.txtEasting)
        Me.Controls.Add(Me.PicMap)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.MaximizeBox = False
        Me.Name = "frmModerate"
        Me.Text = "Moderate Level LSTHG"
        CType(Me.PicMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtEasting As System.Windows.Forms.TextBox
    Friend WithEvents txtNorthing As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCalcMod As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblCA As System.Windows.Forms.Label
    Friend WithEvents lblCB As System.Windows.Forms.Label
    Friend WithEvents lblCC As System.Windows.Forms.Label
    Friend WithEvents lblCD As System.Windows.Forms.Label
    Friend WithEvents lblVA As System.Windows.Forms.Label
    Friend WithEvents lblVB As System.Windows.Forms.Label
    Friend WithEvents lblVC As System.Windows.Forms.Label
    Friend WithEvents LblVD As System.Windows.Forms.Label
    Friend WithEvents lblSumvv As System.Windows.Forms.Label
    Friend WithEvents PicMap As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
