''' <summary>
''' Runs the moderate level of a resection exercise. The user types a guess for point T's easting
''' and northing. The Calculate handler turns the coordinate differences to four known points into
''' bearings through atan2d, shows each computed bearing and its residual against the observed
''' bearing, and totals the squared residuals. FN formats every displayed number to a fixed width.
''' Link labels show the instructions, open the help form, or close this form and return to Form1.
''' </summary>
Public Class frmModerate

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MessageBox.Show("This problem is a resection by bearings." & vbCrLf & vbCrLf & "Given(Data)" & vbCrLf & "Compass bearings were measured in degrees from point T to 4 points with known coordinates in metres.  All the observations are of similar quality. " & vbCrLf & "There is no graphical help supplied at this level. You must examine the residuals to estimate your next guess. Type the coordinates of T in metres in the two boxes provided, and press the   Calculate   button. " & vbCrLf & vbCrLf & "Keep trying new estimates of the coordinates until you get all the v to be less than 1 degree. " & vbCrLf & vbCrLf & "Instead of random guesses, think which way you need to move T to make the largest v smaller. " & vbCrLf & vbCrLf & "Consult the Help Page if you have trouble getting close to the treasure.", "Instructions for moderate level")
    End Sub
    ''' <summary>
    ''' Returns a whole-circle bearing in degrees, clockwise from north. It takes the acute angle
    ''' from |DE|/|DN| and places it in the quadrant given by the signs; for example, DE=1 and DN=-1
    ''' give thx=45 and a bearing of 180-45=135. When both differences are zero no case matches, so
    ''' 0 is returned.
    ''' </summary>
    Private Function atan2d(ByVal DE As Double, ByVal DN As Double) As Double

        'uses coordinate differences DE (Easting diff) and DN (northing diff) to find bearings
        Dim r2d As Double = 45 / Math.Atan(1)
        Dim bearing As Double
        Dim thx As Double
        ' Skipped when DN is zero to avoid dividing by zero; those directions are set to 90 or 270
        ' below.
        If DN <> 0 Then thx = Math.Atan(Math.Abs(DE) / Math.Abs(DN)) * r2d

        If DE >= 0 And DN > 0 Then bearing = thx
        If DE >= 0 And DN < 0 Then bearing = 180 - thx
        If DE < 0 And DN < 0 Then bearing = 180 + thx
        If DE < 0 And DN > 0 Then bearing = 360 - thx
        If DN = 0 And DE > 0 Then bearing = 90
        If DN = 0 And DE < 0 Then bearing = 270

        Return bearing
    End Function
    Private Function FN(ByVal value As Double, ByVal width As Short, ByVal places As Short) As String
        'FN builds a string that is used to format all numbers for printing.   
        'The format string is built from left to right: "#" characters, then a "0" before the decimal point,
        'then "." and one "0" for each decimal place, e.g. width 11 and 4 places gives "#####0.0000".
        'The result is then padded with leading spaces out to width.

        Dim temp, FormatString As String
        Dim i As Short
        If width < places + 1 Then MessageBox.Show("Error in FN, not enough width")
        FormatString = ""
        ' For example, width 5 and 1 place build "##0.0", so 12.34 formats as "12.3" and is then
        ' padded to " 12.3".
        For i = 1 To width
            If i < (width - places) - 1 Then FormatString &= "#"
            If i = (width - places) - 1 Then FormatString &= "0"
            If i = (width - places) Then FormatString &= "."
            If i > width - places Then FormatString &= "0"
        Next i
        temp = value.ToString(FormatString)
        If Len(temp) < width Then 'pad out to width
            For i = 1 To width - places
                If Len(temp) < width Then temp = " " & temp
            Next
        End If

        Return temp
    End Function

    Private Sub btnCalcMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcMod.Click

        ' C for calculated values     V for residuals = Calculated - Observed

        Dim THETA, Sumvv As Double
        Sumvv = 0

        ' The text boxes are compared and subtracted as numbers through implicit conversion, so
        ' non-numeric input raises an error that jumps to Checknumber.
        On Error GoTo Checknumber
        ' A guess outside the accepted window is rejected before any bearing is computed or any
        ' label changes.
        If txtEasting.Text < 1000 Or txtEasting.Text > 3000 Then GoTo Closeup
        If txtNorthing.Text < 7000 Or txtNorthing.Text > 10000 Then GoTo Closeup
        ' Each block pairs one known point's coordinates with its observed bearing, shows the
        ' computed bearing and residual, and adds the squared residual to Sumvv.
        THETA = atan2d(44 - txtEasting.Text, 14752 - txtNorthing.Text)
        LblCA.Text = FN(THETA, 5, 1)
        lblVA.Text = FN(THETA - 344.5, 5, 1)
        Sumvv = Sumvv + (THETA - 344.5) ^ 2
        THETA = atan2d(6442 - txtEasting.Text, 12778 - txtNorthing.Text)
        lblCB.Text = FN(THETA, 5, 1)
        lblVB.Text = FN(THETA - 50, 5, 1)
        Sumvv = Sumvv + (THETA - 50.0) ^ 2
        THETA = atan2d(6788 - txtEasting.Text, 8328 - txtNorthing.Text)
        lblCC.Text = FN(THETA, 5, 1)
        lblVC.Text = FN(THETA - 95.5, 5, 1)
        Sumvv = Sumvv + (THETA - 95.5) ^ 2
        THETA = atan2d(1240 - txtEasting.Text, 2628 - txtNorthing.Text)
        lblCD.Text = FN(THETA, 5, 1)
        LblVD.Text = FN(THETA - 184, 5, 1)
        Sumvv = Sumvv + (THETA - 184.0) ^ 2
        ' The labels are revealed only after all four bearings and residuals have been written.
        LblCA.Visible = True
        lblCB.Visible = True
        lblCC.Visible = True
        lblCD.Visible = True
        lblVA.Visible = True
        lblVB.Visible = True
        lblVC.Visible = True
        LblVD.Visible = True
        lblSumvv.Visible = True
        ' The sum of squared residuals is shown with two decimals in a width of 6.
        lblSumvv.Text = FN(Sumvv, 6, 2)
        Exit Sub
Checknumber:
        MessageBox.Show("Please enter a valid coordinate", "Your Guess is not a number")
        Exit Sub
Closeup:
        MessageBox.Show("Please enter a closer guess" & vbCrLf & " 1000 < E < 3000 " & vbCrLf & " 7000 < N < 10000 ", "Your Guess is too far away")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.Close()
        Form1.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        frmHelp.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Closes this form, then shows Form1's default instance.
        Me.Close()
        Form1.Show()
    End Sub
End Class
