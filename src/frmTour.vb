''' <summary>
''' A step-by-step guided tour window that walks the user across the main window's menus. Each Next
''' click raises a step counter, and one Select Case moves this form and its arrow picture, swaps
''' the arrow image and replaces the explanation text. It also opens or closes a drop-down menu on
''' ClubRaffleMain. Several steps keep the arrow image or form position left by the step before, so
''' the layout is only right when the steps run in order from 1 upward. Cancel, or the last step,
''' closes and disposes the form.
''' </summary>
Public Class frmTour
    ''' <summary>
    ''' Number of the step now shown; starting at 0 means the first Next click shows step 1.
    ''' </summary>
    Dim infoStep As Integer = 0

    ''' <summary>
    ''' Ends the tour at any step, whatever menu or arrow is showing at the time.
    ''' </summary>
    Private Sub tourCancel_Click(sender As Object, e As EventArgs) Handles tourCancel.Click
        MyBase.Close() ' under Mono only Close gives the other windows back their input
        MyBase.Dispose()
    End Sub

    Private Sub tourNext_Click(sender As Object, e As EventArgs) Handles tourNext.Click
        ' Raised before the Select Case, so each click moves one step forward; no code path goes
        ' back to an earlier step.
        infoStep += 1


        Select Case infoStep
            Case 1
                ' Only X is changed for the arrow; its Y stays where the designer put it, here and
                ' in every later step.
                pointer.Location = New Point(50, pointer.Location.Y)
                infoText.Text = "The Raffle menu controls the settings and running of a raffle draw."

            Case 2
                pointer.Location = New Point(5, pointer.Location.Y)
                ' The form moves right so its left arrow, set below, sits beside the Raffle
                ' drop-down that this step opens.
                Me.Location = New Point(250, Me.Location.Y)
                infoText.Text = "Within the Raffle menu you have options to select the Prize List to be used for your raffle draw, the Theme to you would like and configure your raffle draw specific settings. When all requirements have been set the Run Raffle menu item will be available to select."
                pointer.Image = My.Resources.leftarrow
                ' The Raffle menu is opened from code so its items show while this step's text
                ' describes them.
                ClubRaffleMain.RaffleMenu.ShowDropDown()

            Case 3
                pointer.Location = New Point(150, pointer.Location.Y)
                Me.Location = New Point(0, Me.Location.Y)
                pointer.Image = My.Resources.uparrow
                infoText.Text = "The Member Draw menu controls the settings and running of a members draw."


            Case 4
                pointer.Location = New Point(5, pointer.Location.Y)
                Me.Location = New Point(320, Me.Location.Y)
                infoText.Text = "Within the MemberDraw menu you have options to select the Prize List, Theme and specific settings. When all requirements have been set the Run Members Draw menu item will be available to select."
                pointer.Image = My.Resources.leftarrow
                ClubRaffleMain.MembersDrawMenu.ShowDropDown()


            Case 5
                pointer.Location = New Point(250, pointer.Location.Y)
                Me.Location = New Point(0, Me.Location.Y)
                pointer2.Visible = False
                infoText.Text = "The Reverse Raffle menu functions the same way."
                pointer.Image = My.Resources.uparrow
            Case 6
                ' No image is set in this step, so it relies on step 5 having switched the arrow
                ' to point up.
                pointer.Location = New Point(400, pointer.Location.Y)
                pointer2.Visible = False
                Me.Location = New Point(0, Me.Location.Y)
                infoText.Text = "The Global Settings menu provides access to most of the configuration options available irrespective of your specific random draw type."
            Case 7
                pointer.Location = New Point(5, pointer.Location.Y)
                Me.Location = New Point(600, Me.Location.Y)
                infoText.Text = "Within the Global Settings menu you have options to create your Prize Lists, setup how you would like your winners panel to look and if you mess everything up reset your settings back to their original default settings. You may also access you game logs from here."
                pointer.Image = My.Resources.leftarrow
                ClubRaffleMain.ConfigurationMenu.ShowDropDown()
            Case 8
                pointer.Location = New Point(5, pointer.Location.Y)
                ' Y is added to the current position rather than set. Steps 8 to 11 therefore walk
                ' the form down the drop-down by 150, then 30 three times. That leaves it 240
                ' below where step 7 put it, and step 12 then lifts it 120.
                Me.Location = New Point(600, Me.Location.Y + 150)
                infoText.Text = "Within the Professional Settings options you can configure your Text Banner to display text messages at the bottom of the screen."
                ' The same menu is opened again in steps 8 to 11 so it stays shown while the form
                ' moves down its items.
                ClubRaffleMain.ConfigurationMenu.ShowDropDown()
            Case 9
                pointer.Location = New Point(5, pointer.Location.Y)
                Me.Location = New Point(600, Me.Location.Y + 30)
                infoText.Text = "Configure your Advertising panel to display your images to advertise your sponsors on the left or right of the main display."
                ClubRaffleMain.ConfigurationMenu.ShowDropDown()
            Case 10
                pointer.Location = New Point(5, pointer.Location.Y)
                Me.Location = New Point(600, Me.Location.Y + 30)
                infoText.Text = "Setup a screen saver to display your images to promote upcoming events or additional advertising."
                ClubRaffleMain.ConfigurationMenu.ShowDropDown()
            Case 11
                pointer.Location = New Point(5, pointer.Location.Y)
                Me.Location = New Point(600, Me.Location.Y + 30)
                infoText.Text = "Customise the welcome screen to replace the Club Raffle logo to highlight your club or event."
                ClubRaffleMain.ConfigurationMenu.ShowDropDown()
            Case 12
                Me.Location = New Point(600, Me.Location.Y - 120)
                ' The closing message needs no arrow, and the Global Settings drop-down is closed
                ' as the tour ends.
                pointer.Visible = False
                infoText.Text = "Explore the remainder of the menus at your leisure, Help, Professional, Minimise and Exit should all be self explanitory."
                ClubRaffleMain.ConfigurationMenu.HideDropDown()
                tourNext.Visible = False
                ' Next is hidden and Cancel takes its place, so the only button left ends the tour
                ' through tourCancel_Click.
                tourCancel.Location = tourNext.Location
            Case 13
                MyBase.Close() ' under Mono only Close gives the other windows back their input
                MyBase.Dispose()
        End Select
    End Sub

End Class
