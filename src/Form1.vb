' Serves as the game's menu window: loading sets its caption, two links show fixed explanatory
' text in message boxes, and three links each open a difficulty-level form. Nothing is shared
' between the handlers, and each acts on its own when its link is clicked.
Imports System.Windows.Forms
Public Class Form1

    ''' <summary>
    ''' The Handles MyBase.Load clause, not the method name, ties this handler to the form's Load
    ''' event. It sets the title bar text at startup, replacing any caption set in the designer.
    ''' </summary>
    Private Sub frmForm1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Least Squares Treasure Hunt Game - Menu Page"

    End Sub

    ''' <summary>
    ''' Shows the game's rules in a modal MessageBox, so the menu waits until it is closed. Each
    ''' pair of vbCrLf leaves a blank line between paragraphs, and the second argument becomes the
    ''' box caption.
    ''' </summary>
    Private Sub LinkLabelWhy_LinkClicked(ByVal sender As Object, _
    ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabelWhy.LinkClicked

        MessageBox.Show("     For kids - a treasure hunt: " & vbCrLf & vbCrLf _
& "Treasure was buried but we don't know where.  We do have a map and some " _
& "measurements from the treasure to 4 points on the map. Can you find the " _
& "position of the treasure within a metre, so we don't have to dig an enormous hole? " & vbCrLf & vbCrLf _
 & "     For uni students:  " & vbCrLf & " " & vbCrLf _
& "Compete against a Least Squares Adjustment.  You are given a set of data and allowed to enter " _
& "by guess, or calculations of your own, 'adjusted' coordinates of a point.   " & vbCrLf & vbCrLf _
& "What are the best coordinates for the resection point?  See if you can get small residuals.    " & vbCrLf & vbCrLf _
& "Residuals of the adjusted observations are calculated from your coordinates and Σv² is compared with a LS solution.     " & vbCrLf & vbCrLf _
& "The game introduces you to the concepts of residuals, variance factor, iteration and " _
& " convergence.", "Why play the game?")

    End Sub

    Private Sub LinkLabelAbout_LinkClicked(ByVal sender As Object, _
        ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabelAbout.LinkClicked

        ' Shows fixed credits text in a modal box. The ChrW(160) inside the text is a non-breaking
        ' space, not an ordinary one.
        MessageBox.Show("Author, designer, programmer = Selrora Syviza" & vbCrLf & vbCrLf _
& "I teach Least Squares at: " & vbCrLf _
& "Surveying and Geospatial Engineering" & vbCrLf _
& "School of Civil and Environmental Engineering" & vbCrLf _
& "NORTHFIELD TECHNICAL INSTITUTE, AUSTRALIA " & vbCrLf _
& "www.northfield-tech.example" & vbCrLf & vbCrLf _
& "My email is lecturer@northfield-tech.example" & vbCrLf & vbCrLf _
& "This game is for learning purposes, it is not for commercial resale." & vbCrLf & vbCrLf _
& "The game has been rewritten a number of times with different software but " _
& "the educational basis remains much the same. I designed and wrote the " _
& "first version of the game to run inside Microsoft Excel V5 in 1996. " _
& "One of the versions was done with the help of Alex Morgan an UG student" _
 & " with me. I wrote this version in late 2013 for Windows7." & vbCrLf & vbCrLf _
& "A published paper about the game: " & vbCrLf _
& "Selrora R.Syviza, LEAST SQUARES TREASURE HUNT – AN EDUCATIONAL GAME, " _
& "Geomatics Research Australasia, No. 66 June, 1997, pp. 47 -54" & vbCrLf & vbCrLf _
 & "Acknowledgement:  The base for the treasure map image in this game is part of a map drawn by Thomas Mitchell. " _
 & "Mitchell was Surveyor-General of NSW in the 1800s." & ChrW(160) & "I believe my use " _
 & "of part of the map is not breaking copyright. The image comes from the State Library of NSW's website. " _
 & "So I have placed the treasure not far from the State Library in Sydney.", "About the game")

    End Sub

    Private Sub LinkLabelM_LinkClicked(ByVal sender As Object, _
    ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabelM.LinkClicked

        ' Show opens the form modelessly through the Visual Basic default instance, so the menu
        ' stays usable and more than one level can be open at the same time.
        frmModerate.Show()

    End Sub
    Private Sub LinkLabelH_LinkClicked(ByVal sender As Object, _
    ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabelH.LinkClicked

        ' Opens the hardest level in the same modeless way as the moderate link.
        frmHardest.Show()

    End Sub
    Private Sub LinkLabelE_LinkClicked(ByVal sender As Object, _
    ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabelE.LinkClicked

        ' Opens the easy level in the same modeless way as the other level links.
        frmEasy.Show()

    End Sub

End Class
