''' <summary>
''' One test for each job in ../shared/JOBS.md, in its order. Expected figures are worked out by hand
''' from the points and observations in each level's code.
''' </summary>
Public Class GameTests

    <Fact>
    Public Sub MenuStartsWithItsTitle()
        ' StartMenu closes every form an earlier test left open, so each test begins from a lone
        ' menu.
        Dim menu = StartMenu()

        Assert.IsType(Of Form1)(menu)
        Assert.Equal("Least Squares Treasure Hunt Game - Menu Page", menu.Text)
    End Sub

    <Fact>
    Public Sub MenuExplainsWhyAndAbout()
        Dim menu = StartMenu()

        ' ClickLink returns the caption of each modal box the link showed, so exactly one box must
        ' appear for each link.
        Assert.Equal({"Why play the game?"}, ClickLink(menu, "LinkLabelWhy"))
        Assert.Equal({"About the game"}, ClickLink(menu, "LinkLabelAbout"))
    End Sub

    <Fact>
    Public Sub MenuOpensEachLevelAndStaysOpen()
        Dim menu = StartMenu()

        ' A level opened as a modal dialog would be read and closed.
        Assert.Empty(ClickLink(menu, "LinkLabelE"))
        Assert.Empty(ClickLink(menu, "LinkLabelM"))
        Assert.Empty(ClickLink(menu, "LinkLabelH"))

        ' OpenForm looks a form up by Name and returns Nothing if no such form is open, so a level
        ' that never opened throws here.
        Assert.All({"frmEasy", "frmModerate", "frmHardest"}, Sub(name) Assert.True(OpenForm(name).Visible))
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Public Sub EasiestLevelShowsResidualsAndZoomsNearTheTreasure()
        Dim easy = OpenLevel("LinkLabelE", "frmEasy")
        Dim east As NumericUpDown = easy.Controls("NumericUpDownE")
        Dim north As NumericUpDown = easy.Controls("NumericUpDownN")

        ' Setting one below and pressing the up arrow drives the spin box as a player does,
        ' landing on the 583 that the comment below assumes.
        north.Value = 582
        north.UpButton()
        east.Value = 764
        east.UpButton()

        ' T at E 765, N 583.
        Assert.Equal({"553.3", "445.2", "585.5", "539.9"}, Shown(easy, "lblCA", "lblCB", "lblCC", "lblCD"))
        Assert.Equal({"2.3", "-4.8", "-4.5", "1.9", "51.9"}, Shown(easy, "lblVA", "lblVB", "lblVC", "lblVD", "lblSumvv"))
        ' The plan's y axis counts down from N 600, which is 40 above the window's N minimum of
        ' 560.
        Assert.Equal({"740", "560"}, Shown(easy, "lblEmin", "lblNmin"))
        ' The zoomed plan puts T at pixel ((765 - 740) * 5, (600 - 583) * 5).
        Dim cross = CType(CType(easy.Controls("picPlan"), PictureBox).Image, Bitmap).GetPixel(125, 85)
        ' The pixel's colour is the failure message, so a miss shows what was drawn there instead.
        Assert.True(cross.R > 200 AndAlso cross.G < 200, cross.ToString())

        ' The zoom window ends short of E 788.
        east.Value = 788
        Assert.Equal({"0", "0"}, Shown(easy, "lblEmin", "lblNmin"))
    End Sub

    <Fact>
    Public Sub ModerateLevelShowsBearingResidualsOrSaysWhatIsWrong()
        Dim moderate = OpenLevel("LinkLabelM", "frmModerate")

        ' The easting box is left empty and the northing keeps its starting text.
        Assert.Equal({"Your Guess is not a number"}, Calculate(moderate, "btnCalcMod", "txtEasting", ""))
        Assert.Equal({"Your Guess is not a number"}, Calculate(moderate, "btnCalcMod", "txtEasting", "2000", "txtNorthing", "north"))
        Assert.Equal({"Your Guess is too far away"}, Calculate(moderate, "btnCalcMod", "txtEasting", "500", "txtNorthing", "9000"))
        ' 2000 and 10001 pass the number check, so the message comes from the distance check on
        ' the northing.
        Assert.Equal({"Your Guess is too far away"}, Calculate(moderate, "btnCalcMod", "txtEasting", "2000", "txtNorthing", "10001"))
        ' The WinForms string indexer ignores case, so "LblCA" finds the same control as "lblCA".
        ' Shown gives Nothing for a hidden label, so a rejected guess must leave the results
        ' hidden.
        Assert.Equal({Nothing, Nothing}, Shown(moderate, "LblCA", "lblSumvv"))

        ' 2000 and 9000 pass both checks, so no message box is shown.
        Assert.Empty(Calculate(moderate, "btnCalcMod", "txtEasting", "2000", "txtNorthing", "9000"))
        Assert.Equal({"341.2", "49.6", "98.0", "186.8"}, Shown(moderate, "LblCA", "lblCB", "lblCC", "lblCD"))
        ' The sum is shown to two decimals, while each residual is shown to one.
        Assert.Equal({"-3.3", "-0.4", "2.5", "2.8", "24.96"}, Shown(moderate, "lblVA", "lblVB", "lblVC", "LblVD", "lblSumvv"))
    End Sub

    <Fact>
    Public Sub HardestLevelScalesByTheStandardDeviationOrSaysWhatIsWrong()
        Dim hardest = OpenLevel("LinkLabelH", "frmHardest")

        Assert.Equal({"Your Guess is not a number"}, Calculate(hardest, "btnCalcH", "txtEasting", "east"))
        Assert.Equal({"Your Guess is too far away"}, Calculate(hardest, "btnCalcH", "txtEasting", "1629.050", "txtNorthing", "6999"))
        Assert.Equal({Nothing, Nothing}, Shown(hardest, "lblCA", "lblSumvvss"))

        ' The easting box still holds 1629.050 from the last press, so this guess is the full
        ' answer that the give-up page reveals.
        Assert.Empty(Calculate(hardest, "btnCalcH", "txtNorthing", "8899.106"))
        Assert.Equal({"6282.342", "5191.102", "6182.611", "6064.398"}, Shown(hardest, "lblCA", "lblCB", "lblCC", "lblCD"))
        Assert.Equal({"0.019", "0.048", "-0.041", "0.053"}, Shown(hardest, "lblVA", "lblVB", "lblVC", "lblVD"))
        ' With txtS at its starting text, each scaled residual equals its residual, which fits a
        ' divisor of 1.
        Assert.Equal({"0.019", "0.048", "-0.041", "0.053"}, Shown(hardest, "lblAVS", "lblBVS", "lblCVS", "lblDVS"))
        Assert.Equal({"0.007", "0.007"}, Shown(hardest, "lblSumvv", "lblSumvvss"))

        ' Each residual is divided by 0.1, so 0.0193 becomes 0.193. The sum, about 0.00727, is
        ' divided by 0.01 to give 0.727.
        Assert.Empty(Calculate(hardest, "btnCalcH", "txtS", "0.100"))
        Assert.Equal({"0.193", "0.483", "-0.413", "0.535"}, Shown(hardest, "lblAVS", "lblBVS", "lblCVS", "lblDVS"))
        Assert.Equal({"0.007", "0.727"}, Shown(hardest, "lblSumvv", "lblSumvvss"))
        ' Sums of 10 or more are whole numbers: 0.00727 / 0.01² = 72.7.
        Assert.Empty(Calculate(hardest, "btnCalcH", "txtS", "0.010"))
        Assert.Equal({"0.007", "73"}, Shown(hardest, "lblSumvv", "lblSumvvss"))
    End Sub

    <Fact>
    Public Sub EachLevelGivesItsInstructions()
        Dim easy = OpenLevel("LinkLabelE", "frmEasy")
        Assert.Equal({"Instructions for the easiest level"}, ClickLink(easy, "LinkLabelInst"))
        Assert.Equal({"Graph Symbols"}, ClickLink(easy, "LinkLabelGS"))

        Dim moderate = OpenLevel("LinkLabelM", "frmModerate")
        Assert.Equal({"Instructions for moderate level"}, ClickLink(moderate, "LinkLabel3"))

        Dim hardest = OpenLevel("LinkLabelH", "frmHardest")
        Assert.Equal({"Instructions for the hardest level"}, ClickLink(hardest, "LlblInst"))
    End Sub

    <Fact>
    Public Sub GivingUpShowsTheAnswersBehindTheKey()
        ' The give-up page is not modal, so ClickLink sees no caption and OpenForm finds the page.
        ClickLink(OpenLevel("LinkLabelH", "frmHardest"), "LinkLblGiveUp")
        Dim giveUp = OpenForm("frmGiveUp")
        Dim answers = giveUp.Controls("RichTextAns")
        Assert.False(answers.Visible)

        ' A PictureBox has no PerformClick, so its protected OnClick is called through reflection.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(giveUp.Controls("picKey"), {EventArgs.Empty})

        Assert.True(answers.Visible)
        Assert.Contains("E 1629.050", answers.Text)
        Assert.Contains("N 8899.106", answers.Text)
    End Sub

    <Fact>
    Public Sub EasiestAndModerateLevelsOpenTheHelpPage()
        ClickLink(OpenLevel("LinkLabelE", "frmEasy"), "lnklblHelp")
        Assert.True(OpenForm("frmHelp").Visible)

        ClickLink(OpenLevel("LinkLabelM", "frmModerate"), "LinkLabel2")
        ' OpenLevel restarts the menu, which closes the first help page, so the page found here is
        ' the one the moderate level opened.
        Assert.True(OpenForm("frmHelp").Visible)
    End Sub

    <Fact>
    Public Sub EachLevelGoesBackToTheMenu()
        For Each level In {({"LinkLabelE", "frmEasy"}), ({"LinkLabelM", "frmModerate"}), ({"LinkLabelH", "frmHardest"})}
            Dim menu = StartMenu()
            ClickLink(menu, level(0))
            ' The menu is hidden so that only the level's back link can make it visible again.
            menu.Hide()

            ClickLink(OpenForm(level(1)), "LinkLabel1")

            ' A hidden form would still be listed in Application.OpenForms, so Nothing means the
            ' level was closed.
            Assert.Null(OpenForm(level(1)))
            Assert.True(menu.Visible)
            ' Only the menu may remain open.
            Assert.Single(Application.OpenForms.Cast(Of Form)())
        Next
    End Sub

End Class
