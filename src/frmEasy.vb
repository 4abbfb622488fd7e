''' <summary>
''' A treasure-hunt exercise in distance resection: the user moves easting and northing spinners to
''' guess point T, and each change recomputes the distance from T to four fixed points. It also
''' recomputes each residual against the paced distance and the sum of squared residuals. calcEasy
''' does the arithmetic and then redraws the plan through either rePlot, for the whole map, or
''' zoomPlot, for a close-up, depending on whether the guess falls inside a small window. Result
''' labels stay hidden from load until the first calculation. Link labels show instructions and
''' help, or return to Form1.
''' </summary>
Public Class frmEasy


 Private Sub LinkLabelInst_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelInst.LinkClicked
  MessageBox.Show("We know the distances from the treasure to four points on the map. The distances " + _
        "are from counting walking paces and the coordinates are scaled off a map. So this " + _
        "problem is a distance resection." + vbCrLf + vbCrLf + _
        "        Given Data:" + vbCrLf + _
        "Horizontal distances are measured from point T to 4 points with known coordinates.  Assume the observations are " + _
        "all of the same quality." + vbCrLf + vbCrLf + _
        "Use the scroll bars to move the estimate closer to the actual value. When you are close " + _
        "enough, the zoom in button will be activated, and you can zoom in to get closer to the treasure." + vbCrLf + vbCrLf + _
        "Keep trying new guesses until your values for Σv² match that obtained by Least Squares." + vbCrLf + vbCrLf + _
        "Consult the Help Page if you have trouble getting close to the treasure. ", "Instructions for the easiest level")
 End Sub

 Private Sub LinkLabelGS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelGS.LinkClicked
  MessageBox.Show("Your coordinates for T are plotted as a red cross on the plan. The arcs represent the observed distances drawn from A B C D." + vbCrLf + vbCrLf + _
        "When you are close to the answer the plan will zoom in and the arcs appear as nearly straight lines." + vbCrLf + vbCrLf + _
        "The best fit solution is when T is in the middle of the arcs.  The distance from T to each arc is the residual (correction to distance).", "Graph Symbols")
 End Sub

 Private Sub lnklblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblHelp.LinkClicked
  frmHelp.Show()
 End Sub

 ''' <summary>
 ''' Builds a custom format string of width-places-2 '#' characters, one '0', a '.', then places
 ''' zeros, and left-pads the result with spaces. For example, width 8 with places 1 gives
 ''' "#####0.0", so 551.3 becomes "551.3" and is then padded to "   551.3".
 ''' </summary>
 Private Function FN(ByVal value As Double, ByVal width As Short, ByVal places As Short) As String
  Dim fmt As String
  Dim res As String
  Dim i As Short
  '> All this does is print with a certain width and decimal places
  If width < (places + 1) Then MessageBox.Show("Error in FN, not enough width")
  fmt = ""
  For i = 1 To width
   If i < (width - places - 1) Then fmt = fmt + "#"
   If i = (width - places - 1) Then fmt = fmt + "0"
   If i = (width - places) Then fmt = fmt + "."
   If i > (width - places) Then fmt = fmt + "0"
  Next i
  res = value.ToString(fmt)
  ' Padding stops once the width is reached, and text already longer than the width is returned
  ' unpadded. A negative residual such as "-12.3" gets one space to reach width 6.
  If Len(res) < width Then
   For i = 1 To width - places
    If Len(res) < width Then res = " " + res
   Next i
  End If
  FN = res
 End Function

 ''' <summary>
 ''' A text box that will not convert to Double jumps to errHandle, so labels set before the failing
 ''' line keep their new values.
 ''' </summary>
 Private Sub calcEasy()
  Dim d As Double 'distance from T to a given point
  Dim sumvv As Double 'sum of the residuals squared
  sumvv = 0.0
  On Error GoTo errHandle
  ' Point A is at E 275, N 840 with an observed distance of 551. The residual is computed minus
  ' observed. For a guess of E 765, N 580, d = √(490² + 260²) ≈ 554.7, giving v ≈ +3.7.
  d = Math.Sqrt((275 - CType(txtEasting.Text, Double)) ^ 2 + (840 - CType(txtNorthing.Text, Double)) ^ 2)
  lblCA.Text = FN(d, 8, 1)
  lblCA.Visible = True
  lblVA.Text = FN(d - 551, 6, 1)
  lblVA.Visible = True
  sumvv += (d - 551) ^ 2
  d = Math.Sqrt((1125 - CType(txtEasting.Text, Double)) ^ 2 + (845 - CType(txtNorthing.Text, Double)) ^ 2)
  lblCB.Text = FN(d, 8, 1)
  lblCB.Visible = True
  lblVB.Text = FN(d - 450, 6, 1)
  lblVB.Visible = True
  sumvv += (d - 450) ^ 2
  d = Math.Sqrt((280 - CType(txtEasting.Text, Double)) ^ 2 + (255 - CType(txtNorthing.Text, Double)) ^ 2)
  lblCC.Text = FN(d, 8, 1)
  lblCC.Visible = True
  lblVC.Text = FN(d - 590, 6, 1)
  lblVC.Visible = True
  sumvv += (d - 590) ^ 2
  d = Math.Sqrt((1190 - CType(txtEasting.Text, Double)) ^ 2 + (250 - CType(txtNorthing.Text, Double)) ^ 2)
  lblCD.Text = FN(d, 8, 1)
  lblCD.Visible = True
  lblVD.Text = FN(d - 538, 6, 1)
  lblVD.Visible = True
  sumvv += (d - 538) ^ 2
  ' Large sums show no decimals; below 100 one decimal is shown, so a near-best guess can be
  ' compared closely.
  lblSumvv.Text = FN(sumvv, 6, 0)
  If sumvv < 100 Then
   lblSumvv.Text = FN(sumvv, 6, 1)
  End If
  lblSumvv.Visible = True

  ' All four bounds are strict and sit inside the 740–790 by 560–600 area that zoomPlot draws, so
  ' the cross stays on the zoomed picture.
  If (CType(txtEasting.Text, Double) > 742) And (CType(txtEasting.Text, Double) < 788) And (CType(txtNorthing.Text, Double) > 562) And (CType(txtNorthing.Text, Double) < 598) Then
   zoomPlot()
  Else
   rePlot()
  End If

  Label10.Visible = True
  Label13.Visible = True
  Label15.Visible = True
  ' Stops normal flow from falling through into the error message.
  Exit Sub

errHandle:
  MessageBox.Show("Please enter a valid coordinate", "Your Guess is not a number")
 End Sub

 Private Sub NumericUpDownN_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownN.ValueChanged
  ' Both spinners are copied on every change, so calcEasy always sees the current pair whichever
  ' spinner moved.
  txtEasting.Text = NumericUpDownE.Value
  txtNorthing.Text = NumericUpDownN.Value
  calcEasy()
 End Sub

 Private Sub NumericUpDownE_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownE.ValueChanged
  txtEasting.Text = NumericUpDownE.Value
  txtNorthing.Text = NumericUpDownN.Value
  calcEasy()
 End Sub

 ''' <summary>
 ''' Map scale is one pixel per 5 units, with north flipped: x = E/5, y = (1000−N)/5. Point A (275,
 ''' 840) lands at (55, 32), matching the marker below.
 ''' </summary>
 Private Sub rePlot()
  'may like to make this more generic if it ever gets used again
  On Error GoTo errHandlerPlan

  Me.Cursor = Cursors.WaitCursor
  Dim blueBrush As Brush = Brushes.Blue
  Dim greenPen As Pen = Pens.Green
  Dim redBrush As Brush = Brushes.Red
  Dim greenBrush As Brush = Brushes.Green
  Dim bluePen As Pen = Pens.Blue
  Dim blackBrush As Brush = Brushes.Black
  Dim blackPen As Pen = Pens.Black
  Dim brownPen As Pen = Pens.Brown
  Dim textFont As String = " "
  Dim gcPen As Pen = Pens.Red
  Dim fontsize As Short = 0
  Dim cyanPen As New Pen(Color.Cyan, 2)
  Dim penRed As New Pen(Color.Red, 3)
  Dim penBlack As New Pen(Color.Black, 3)
  Dim penPurp As New Pen(Color.Purple, 1)
  Dim f As New Font("Arial", 18)
  Me.Font = Me.Font

  Dim grafix As Graphics
  Dim image As New Bitmap(picPlan.Width, picPlan.Height)
  ' The previous bitmap is disposed before being replaced so repeated redraws do not pile up
  ' images.
  If picPlan.Image IsNot Nothing Then picPlan.Image.Dispose()
  picPlan.Image = image
  grafix = Graphics.FromImage(image)
  grafix.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
  grafix.Clear(picPlan.BackColor)

  Dim xArc, yArc, diameter, startAngle, sweepAngle As Integer
  Dim x1, y1 As Single

  ' Each arc is part of a circle centred on its point with radius equal to the observed distance
  ' over 5. For A, 220/2 = 110 ≈ 551/5, and −55+110 = 55, −78+110 = 32, the centre of A. The start
  ' and sweep angles only pick the part of the circle near T.
  xArc = -55
  yArc = -78
  diameter = 220
  startAngle = -10
  sweepAngle = 90
  grafix.DrawArc(gcPen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  x1 = 55
  y1 = 32
  grafix.FillRectangle(redBrush, x1 - 4, y1 - 4, 8, 8)
  grafix.DrawString("A", Me.Font, redBrush, x1 - 2, y1 + 6)

  xArc = 135
  yArc = -59
  diameter = 180
  startAngle = 90
  sweepAngle = 90
  grafix.DrawArc(bluePen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  x1 = 225
  y1 = 31
  grafix.FillRectangle(blueBrush, x1 - 4, y1 - 4, 8, 8)
  grafix.DrawString("B", Me.Font, blueBrush, x1 - 2, y1 + 6)

  xArc = -62
  yArc = 31
  diameter = 236
  startAngle = 10
  sweepAngle = -90
  grafix.DrawArc(greenPen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  x1 = 56
  y1 = 149
  grafix.FillRectangle(greenBrush, x1 - 4, y1 - 4, 8, 8)
  grafix.DrawString("C", Me.Font, greenBrush, x1 - 2, y1 + 6)

  xArc = 130
  yArc = 42
  diameter = 215
  startAngle = 170
  sweepAngle = 80
  grafix.DrawArc(blackPen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  x1 = 238
  y1 = 150
  grafix.FillRectangle(blackBrush, x1 - 4, y1 - 4, 8, 8)
  grafix.DrawString("D", Me.Font, blackBrush, x1 - 10, y1 + 6)

  ' The guess is drawn as an 8-pixel red cross using the same scale as the points.
  x1 = CType(NumericUpDownE.Value, Single) / 5
  y1 = (1000 - CType(NumericUpDownN.Value, Single)) / 5
  grafix.DrawLine(gcPen, x1 - 4, y1, x1 + 4, y1)
  grafix.DrawLine(gcPen, x1, y1 - 4, x1, y1 + 4)

  grafix.Dispose()
  cyanPen.Dispose()
  penRed.Dispose()
  penBlack.Dispose()
  penPurp.Dispose()
  f.Dispose()
  Me.Cursor = Cursors.Default
  ' The axis labels are rewritten each time because zoomPlot puts its own ranges in them.
  lblEmax.Text = "East →      1250"
  lblEmin.Text = "0"
  lblNmax.Text = "1000" + Chr(13) + Chr(10) + "N" + Chr(13) + Chr(10) + "↑"
  lblNmin.Text = "0"
  Exit Sub

errHandlerPlan:
  MsgBox("There was a problem drawing plan, perhaps beyond the limits.")
 End Sub

 ''' <summary>
 ''' The close-up uses 5 pixels per unit with the origin at E 740, N 600: x = (E−740)·5, y =
 ''' (600−N)·5. The same four circles are drawn, now radius 5× the observed distance. For A, the
 ''' radius is 2755 and the centre is −5080+2755 = −2325 = (275−740)·5, so the arcs cross the
 ''' picture as near-straight lines.
 ''' </summary>
 Private Sub zoomPlot()
  'may like to make this more generic if it ever gets used again
  On Error GoTo errHandlerPlan

  Me.Cursor = Cursors.WaitCursor
  Dim blueBrush As Brush = Brushes.Blue
  Dim greenPen As Pen = Pens.Green
  Dim redBrush As Brush = Brushes.Red
  Dim greenBrush As Brush = Brushes.Green
  Dim bluePen As Pen = Pens.Blue
  Dim blackBrush As Brush = Brushes.Black
  Dim blackPen As Pen = Pens.Black
  Dim brownPen As Pen = Pens.Brown
  Dim gcPen As Pen = Pens.Red
  Dim cyanPen As New Pen(Color.Cyan, 2)
  Dim penRed As New Pen(Color.Red, 3)
  Dim penBlack As New Pen(Color.Black, 3)
  Dim penPurp As New Pen(Color.Purple, 1)

  Me.Font = Me.Font

  Dim grafix As Graphics
  Dim image As New Bitmap(picPlan.Width, picPlan.Height)
  If picPlan.Image IsNot Nothing Then picPlan.Image.Dispose()
  picPlan.Image = image
  grafix = Graphics.FromImage(image)
  grafix.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
  grafix.Clear(picPlan.BackColor)

  Dim xArc, yArc, diameter, startAngle, sweepAngle As Integer

  ' The point markers lie far outside this view, so only the arcs are drawn.
  xArc = -5080
  yArc = -3955
  diameter = 5510
  startAngle = -10
  sweepAngle = 90
  grafix.DrawArc(gcPen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  xArc = -325
  yArc = -3475
  diameter = 4500
  startAngle = 90
  sweepAngle = 90
  grafix.DrawArc(bluePen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  xArc = -5250
  yArc = -1225
  diameter = 5900
  startAngle = 10
  sweepAngle = -90
  grafix.DrawArc(greenPen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)
  xArc = -440
  yArc = -940
  diameter = 5380
  startAngle = 170
  sweepAngle = 80
  grafix.DrawArc(blackPen, xArc, yArc, diameter, diameter, startAngle, sweepAngle)

  Dim x2, y2 As Single
  ' The Decimal subtraction happens before the conversion to Single, so E 765 maps to x = 125.
  x2 = CType(NumericUpDownE.Value - 740, Single) * 5
  y2 = (600 - CType(NumericUpDownN.Value, Single)) * 5
  grafix.DrawLine(gcPen, x2 - 4, y2, x2 + 4, y2)
  grafix.DrawLine(gcPen, x2, y2 - 4, x2, y2 + 4)
  grafix.Dispose()
  cyanPen.Dispose()
  penRed.Dispose()
  penBlack.Dispose()
  penPurp.Dispose()
  Me.Cursor = Cursors.Default
  lblEmax.Text = "East →       790"
  lblEmin.Text = "740"
  lblNmax.Text = "600" + Chr(13) + Chr(10) + "N" + Chr(13) + Chr(10) + "↑"
  lblNmin.Text = "560"
  Exit Sub

errHandlerPlan:
  MsgBox("There was a problem drawing plan, perhaps beyond the limits.")
 End Sub

 ''' <summary>
 ''' Results stay hidden until calcEasy has produced values for them.
 ''' </summary>
 Private Sub frmEasy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
  lblCA.Visible = False
  lblCB.Visible = False
  lblCC.Visible = False
  lblCD.Visible = False
  lblVA.Visible = False
  lblVB.Visible = False
  lblVC.Visible = False
  lblVD.Visible = False
  lblSumvv.Visible = False
  Label10.Visible = False
  Label13.Visible = False
  Label15.Visible = False
 End Sub

 ''' <summary>
 ''' The form closes before the menu form is shown again.
 ''' </summary>
 Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
  Me.Close()
  Form1.Show()
 End Sub

 Private Sub Label15_Click(sender As System.Object, e As System.EventArgs) Handles Label15.Click

 End Sub
End Class
