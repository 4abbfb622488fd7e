''' <summary>
''' A treasure-hunt exercise form: the user types trial Easting and Northing for point T and a
''' standard deviation s. On Calculate, the form works out T's distance to four fixed points,
''' compares each with an observed distance, and shows the residual v, v/s and the sums Σv² and
''' Σ(v/s)². All shown numbers go through FN for fixed-width text. Other links show instructions,
''' open the give-up form or return to Form1.
''' </summary>
Public Class frmHardest
    Private Sub LlblInst_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LlblInst.LinkClicked
        ' Shows the instructions only. It changes no state, so the user can open it at any time.
        MessageBox.Show("This problem is similar to game level 1 but now the distances and the coordinates are better quality. Can you find the treasure to within a few centimetres?" + vbCrLf + vbCrLf + _
                        "Given(Data)" + vbCrLf + _
                        "Horizontal distances are measured from point T to 4 points with known coordinates.  To start with assume the observations all have a standard deviation, s = ± 1.000 m. " + vbCrLf + _
                        "Again there is no graphical help. Type new estimates of the coordinates of T in the boxes provided and press the   Calculate   button. " + vbCrLf + vbCrLf + _
                        "Keep trying new estimates of the coordinates until you get all the v to be small. " + vbCrLf + vbCrLf + _
                        "Instead of random guesses, think which way you need to move T to make the largest v smaller. " + vbCrLf + vbCrLf + _
                        "When you have small residuals change the precision (s) of the distances to see what effect this has on the Σ(v/s)²." + vbCrLf + vbCrLf + _
                        "Consult the Help Page if you have trouble getting close to the treasure.", "Instructions for the hardest level")

    End Sub

    Private Sub btnCalcH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcH.Click
        Dim Value, Sumvv, Sumvvss As Double
        Sumvv = 0.0#
        ' A guess or s that is not a number makes CDbl raise an error, and control jumps to
        ' MyError.
        On Error GoTo MyError

        ' Guesses outside 1000–3000 E or 7000–10000 N are rejected before any label changes, so
        ' the labels keep their last results.
        If CDbl(txtEasting.Text) < 1000.0# Or CDbl(txtEasting.Text) > 3000.0# Then GoTo MyError2
        If CDbl(txtNorthing.Text) < 7000.0# Or CDbl(txtNorthing.Text) > 10000.0# Then GoTo MyError2

        ' Computed distance from T to point A by Pythagoras. Subtracting the observed 6282.323
        ' gives the residual v, which is positive when T is too far from A.
        Value = Math.Sqrt( _
          (1240.221 - CDbl(txtEasting.Text)) ^ 2.0# + _
          (2628.808 - CDbl(txtNorthing.Text)) ^ 2.0#)
        lblCA.Text = FN(Value, 10, 3)
        lblCA.Visible = True
        lblVA.Text = FN(Value - 6282.323, 8, 3)
        lblVA.Visible = True
        lblAVS.Text = FN((Value - 6282.323) / CDbl(txtS.Text), 8, 3)
        lblAVS.Visible = True
        ' Σv² uses only the raw residuals, so changing s leaves it unchanged and only affects the
        ' v/s column and Σ(v/s)².
        Sumvv = Sumvv + (Value - 6282.323) ^ 2.0#

        ' Points B, C and D repeat A's steps, each with its own fixed coordinates and observed
        ' distance.
        Value = Math.Sqrt( _
          (6788.672 - CDbl(txtEasting.Text)) ^ 2.0# + _
          (8328.279 - CDbl(txtNorthing.Text)) ^ 2.0#)
        lblCB.Text = FN(Value, 10, 3)
        lblCB.Visible = True
        lblVB.Text = FN(Value - 5191.054, 8, 3)
        lblVB.Visible = True
        lblBVS.Text = FN((Value - 5191.054) / CDbl(txtS.Text), 8, 3)
        lblBVS.Visible = True
        Sumvv = Sumvv + (Value - 5191.054) ^ 2.0#

        Value = Math.Sqrt( _
          (6442.714 - CDbl(txtEasting.Text)) ^ 2.0# + _
          (12778.966 - CDbl(txtNorthing.Text)) ^ 2.0#)
        lblCC.Text = FN(Value, 10, 3)
        lblCC.Visible = True
        lblVC.Text = FN(Value - 6182.652, 8, 3)
        lblVC.Visible = True
        lblCVS.Text = FN((Value - 6182.652) / CDbl(txtS.Text), 8, 3)
        lblCVS.Visible = True
        Sumvv = Sumvv + (Value - 6182.652) ^ 2.0#

        Value = Math.Sqrt( _
          (44.253 - CDbl(txtEasting.Text)) ^ 2.0# + _
          (14752.767 - CDbl(txtNorthing.Text)) ^ 2.0#)
        lblCD.Text = FN(Value, 10, 3)
        lblCD.Visible = True
        lblVD.Text = FN(Value - 6064.345, 8, 3)
        lblVD.Visible = True
        lblDVS.Text = FN((Value - 6064.345) / CDbl(txtS.Text), 8, 3)
        lblDVS.Visible = True
        Sumvv = Sumvv + (Value - 6064.345) ^ 2.0#

        ' Scales by s², for example Σv² = 4.0 with s = 2 gives Σ(v/s)² = 1.0. A zero s gives
        ' Double division by zero, which yields infinity or NaN rather than jumping to MyError.
        Sumvvss = Sumvv / CDbl(txtS.Text) ^ 2.0#
        lblSumvv.Text = FN(Sumvv, 6, 0)
        lblSumvvss.Text = FN(Sumvvss, 6, 0)
        ' Sums are shown as whole numbers unless they drop below 10. Then three decimals are shown
        ' so small improvements stay visible.
        If Sumvv < 10.0# Then lblSumvv.Text = FN(Sumvv, 6, 3)
        If Sumvvss < 10.0# Then lblSumvvss.Text = FN(Sumvvss, 6, 3)
        lblSumvv.Visible = True
        lblSumvvss.Visible = True
        Exit Sub
MyError:
        MessageBox.Show("Please enter a valid coordinate", "Your Guess is not a number")
        Exit Sub
MyError2:
        MessageBox.Show("Please enter a closer guess" + vbCrLf + " 1000 < E < 3000 " + vbCrLf + " 7000 < N < 10000 ", "Your Guess is too far away")
    End Sub

    ''' <summary>
    ''' Builds a .NET custom format string and then left-pads the result to the given width. For
    ''' example, width 10 with places 3 gives "#####0.000", so 12.5 becomes "12.500", padded with
    ''' four spaces.
    ''' </summary>
    Private Function FN(ByVal value As Double, ByVal width As Short, ByVal places As Short) As String
        Dim i As Short
        If width < places + 1 Then MessageBox.Show("Error in FN, not enough width")
        FN = ""
        For i = 1 To width
            If i < width - places - 1 Then FN = FN & "#"
            If i = width - places - 1 Then FN = FN & "0"
            If i = width - places Then FN = FN & "."
            If i > width - places Then FN = FN & "0"
        Next i
        FN = value.ToString(FN)
        ' Padding adds at most width−places spaces and stops at width. Output already wider than
        ' width is left untouched.
        If Len(FN) < width Then
            For i = 1 To width - places
                If Len(FN) < width Then FN = " " & FN
            Next i
        End If
    End Function
   
    Private Sub LinkLblGiveUp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLblGiveUp.LinkClicked
        ' Opens the give-up form without closing this one.
        frmGiveUp.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Closes this form and then shows the main form, Form1.
        Me.Close()
        Form1.Show()
    End Sub
End Class
