''' <summary>
''' Fills a vertical strip of picture boxes with sponsor images from a configured folder, sized to
''' fit beside the other raffle windows. On load the form works out its height from the screen minus
''' the banner, winners window and menu. It then picks between 4 and 12 slots, gathers the .jpg,
''' .png and .bmp files under 512,000 bytes into ImageFiles, and calls loadImages once. Each
''' ResetImages tick calls loadImages again, which disposes the old images and refills every visible
''' slot either at random or in sequence through the shared currentImageNumber. When the folder is
''' missing or empty, or a registry value reads "FREE", validFolder is false and the slots show the
''' MissingImages resource instead.
''' </summary>
Public Class frmImagePanel
    Dim jpgImages, pngImages, bmpImages As String()
    ''' <summary>
    ''' imageSlotsAvailable ends up in the range 4 to 12 and decides how many of the twelve boxes
    ''' appear. imagesAvailable is the size of ImageFiles. currentImageNumber persists between ticks
    ''' so sequential mode can resume.
    ''' </summary>
    Dim imageSlotsAvailable, imagesAvailable, imageToLoad, currentImageNumber As Integer
    Dim validFolder As Boolean                  ' true if the directory contains valid image files
    Dim ImageFiles As New List(Of String)       ' the list of image files
    Dim randomImages As New Random
    ''' <summary>
    ''' Read once when the form instance is built, so the folder is fixed for the life of this form.
    ''' </summary>
    Dim myImageDirectory As String = My.Settings.sponsorDirectory
    ''' <summary>
    ''' imageHeight is the height of one slot; myHeight is the height the form gives itself.
    ''' </summary>
    Dim imageHeight, myHeight As Integer

    Private Sub frmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts true and is only ever cleared by the checks below, so any one failing check
        ' forces placeholder images.
        validFolder = True
        Randomize()
        imageToLoad = 0

        Me.Location = ClubRaffleMain.ImagePanelPoint

        ' Example: a 1080-pixel screen with a 120-pixel banner showing, the winners window hidden
        ' and the menu visible gives 1080 - 120 - 30 = 930.
        myHeight = ClubRaffleMain.screenHeight

        If frmBanner.Visible Then
            myHeight -= frmBanner.Height
        End If

        If frmWinners.Visible Then
            myHeight -= frmWinners.Height
        End If

        ' A visible menu takes 30 pixels; otherwise only a 2-pixel margin is removed.
        If ClubRaffleMain.MainMenu.Visible Then
            myHeight -= 30
        Else
            myHeight -= 2
        End If

        Me.Size = New Size(ClubRaffleMain.ImagePanelWidth, myHeight)
        ' A panel wider than 299 pixels gets one slot per 188 pixels of height, a narrower one per
        ' 125. Example: height 930 and width 300 gives 930 / 188 = 4.9, truncated to 4; width 250
        ' gives 930 / 125 = 7.4, truncated to 7.
        imageSlotsAvailable = IIf(ClubRaffleMain.ImagePanelWidth > 299, Math.Truncate(Me.Height / 188), Math.Truncate(Me.Height / 125))
        ' Clamp to at least 4 because boxes one to four are always shown, and at most 12 because
        ' there are only twelve boxes.
        imageSlotsAvailable = IIf(imageSlotsAvailable < 4, 4, imageSlotsAvailable)
        imageSlotsAvailable = IIf(imageSlotsAvailable > 12, 12, imageSlotsAvailable)
        ' CInt rounds to the nearest integer, half to even. So 930 / 4 = 232.5 gives 232, and the
        ' stacked slots may differ from the form height by a pixel or two.
        imageHeight = CInt(Me.Height / imageSlotsAvailable)

        ' Every box starts hidden; loadImages makes visible only as many as imageSlotsAvailable
        ' allows.
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox12.Visible = False

        ' The first four boxes are laid out here because they are always used; boxes five to
        ' twelve are sized and placed inside loadImages.
        PictureBox1.Size = New Size(ClubRaffleMain.ImagePanelWidth, imageHeight)
        PictureBox2.Size = New Size(ClubRaffleMain.ImagePanelWidth, imageHeight)
        PictureBox3.Size = New Size(ClubRaffleMain.ImagePanelWidth, imageHeight)
        PictureBox4.Size = New Size(ClubRaffleMain.ImagePanelWidth, imageHeight)

        PictureBox1.Location = New Point(0, 0)
        PictureBox2.Location = New Point(0, imageHeight)
        PictureBox3.Location = New Point(0, imageHeight * 2)
        PictureBox4.Location = New Point(0, imageHeight * 3)

        ' When the directory is missing, the three arrays stay Nothing, which the Try blocks below
        ' rely on.
        If System.IO.Directory.Exists(myImageDirectory) Then
            jpgImages = System.IO.Directory.GetFiles(myImageDirectory, "*.jpg")
            pngImages = System.IO.Directory.GetFiles(myImageDirectory, "*.png")
            bmpImages = System.IO.Directory.GetFiles(myImageDirectory, "*.bmp")
        Else
            validFolder = False
        End If

        Dim filecount As Integer

        ' Reading Length on a Nothing array throws, so a missing folder yields a count of 0. The
        ' later empty Catch blocks simply leave the running total as it was.
        Try
            filecount = jpgImages.Length
        Catch ex As Exception
            filecount = 0
        End Try

        Try
            filecount += pngImages.Length
        Catch ex As Exception

        End Try

        Try
            filecount += bmpImages.Length
        Catch ex As Exception

        End Try

        ' The count includes files of any size, so a folder holding only large files still passes
        ' here and ends up with an empty ImageFiles.
        If filecount = 0 Then
            validFolder = False
        End If

        ' A registry value equal to "FREE" forces placeholders even when the folder holds usable
        ' images.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\" & _
            "TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            validFolder = False
        End If

        If validFolder Then
            ' The list holds all .jpg files first, then .png, then .bmp, each in the order
            ' GetFiles returned them; sequential mode walks this order.
            ImageFiles.Clear()
            For index = 0 To jpgImages.Count - 1
                ' Only files strictly under 512,000 bytes are kept, so a file of exactly that size
                ' is left out.
                If My.Computer.FileSystem.GetFileInfo(jpgImages(index)).Length < 512000 Then
                    ImageFiles.Add(jpgImages(index))
                End If
            Next
            For index = 0 To pngImages.Count - 1
                If My.Computer.FileSystem.GetFileInfo(pngImages(index)).Length < 512000 Then
                    ImageFiles.Add(pngImages(index))
                End If
            Next
            For index = 0 To bmpImages.Count - 1
                If My.Computer.FileSystem.GetFileInfo(bmpImages(index)).Length < 512000 Then
                    ImageFiles.Add(bmpImages(index))
                End If
            Next
            ' Can be 0 while validFolder stays true, when every file was too large. In that case
            ' each Load below throws, is caught, and its box stays empty.
            imagesAvailable = ImageFiles.Count
        End If

        ' The first set of images appears at once rather than waiting a full timer interval.
        loadImages()
        ResetImages.Enabled = False                        ' reset the timer
        ResetImages.Interval = My.Settings.sponsorDelay * 1000 ' display ... seconds per image

    End Sub

    ''' <summary>
    ''' Each tick redraws every visible slot through the same path as the first load.
    ''' </summary>
    Private Sub setNewImages(sender As Object, e As EventArgs) Handles ResetImages.Tick
        Randomize()
        loadImages()
    End Sub

    ''' <summary>
    ''' Wraps currentImageNumber back to 0 after the last index. Example: with 3 images it goes 0,
    ''' 1, 2, 0. Being public, it can also be called from outside to skip an image.
    ''' </summary>
    Public Sub incrementImageToLoad()
        If currentImageNumber = imagesAvailable - 1 Then
            currentImageNumber = 0
        Else
            currentImageNumber += 1
        End If
    End Sub

    ''' <summary>
    ''' Disposes each previous image and clears the box before a new one is assigned, so repeated
    ''' ticks do not keep old bitmaps alive and a failed load leaves no disposed image to paint.
    ''' </summary>
    Private Sub loadImages()
        ' Each box is emptied before any new load, so a box whose load fails shows nothing rather
        ' than its previous image.
        If PictureBox1.Image IsNot Nothing Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If
        If PictureBox2.Image IsNot Nothing Then
            PictureBox2.Image.Dispose()
            PictureBox2.Image = Nothing
        End If
        If PictureBox3.Image IsNot Nothing Then
            PictureBox3.Image.Dispose()
            PictureBox3.Image = Nothing
        End If
        If PictureBox4.Image IsNot Nothing Then
            PictureBox4.Image.Dispose()
            PictureBox4.Image = Nothing
        End If
        If PictureBox5.Image IsNot Nothing Then
            PictureBox5.Image.Dispose()
            PictureBox5.Image = Nothing
        End If
        If PictureBox6.Image IsNot Nothing Then
            PictureBox6.Image.Dispose()
            PictureBox6.Image = Nothing
        End If
        If PictureBox7.Image IsNot Nothing Then
            PictureBox7.Image.Dispose()
            PictureBox7.Image = Nothing
        End If
        If PictureBox8.Image IsNot Nothing Then
            PictureBox8.Image.Dispose()
            PictureBox8.Image = Nothing
        End If
        If PictureBox9.Image IsNot Nothing Then
            PictureBox9.Image.Dispose()
            PictureBox9.Image = Nothing
        End If
        If PictureBox10.Image IsNot Nothing Then
            PictureBox10.Image.Dispose()
            PictureBox10.Image = Nothing
        End If
        If PictureBox11.Image IsNot Nothing Then
            PictureBox11.Image.Dispose()
            PictureBox11.Image = Nothing
        End If
        If PictureBox12.Image IsNot Nothing Then
            PictureBox12.Image.Dispose()
            PictureBox12.Image = Nothing
        End If

        If validFolder Then

            ' The setting is compared exactly with "Random"; any other value selects sequential
            ' order.
            If My.Settings.sponsorSelection = "Random" Then

                Try
                    ' Next's upper bound is exclusive, giving an index from 0 to Count - 1. Each
                    ' box draws on its own, so the same image can appear in several boxes in one
                    ' tick.
                    PictureBox1.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                Catch ex As Exception

                End Try
                Try
                    PictureBox2.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                Catch ex As Exception

                End Try
                Try
                    PictureBox3.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                Catch ex As Exception

                End Try
                Try
                    PictureBox4.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                Catch ex As Exception

                End Try

            Else

                ' In sequential order the index moves on after each Load, even one that fails. The
                ' index is a field, so the next tick carries on from where this one stopped.
                Try
                    ' Example: with three files and currentImageNumber at 0, boxes one to four
                    ' receive files 0, 1, 2, 0, and the next tick starts from file 1.
                    PictureBox1.Load(ImageFiles(currentImageNumber))
                Catch ex As Exception

                Finally
                    incrementImageToLoad()
                End Try
                Try
                    PictureBox2.Load(ImageFiles(currentImageNumber))
                Catch ex As Exception

                Finally
                    incrementImageToLoad()
                End Try
                Try
                    PictureBox3.Load(ImageFiles(currentImageNumber))
                Catch ex As Exception

                Finally
                    incrementImageToLoad()
                End Try
                Try
                    PictureBox4.Load(ImageFiles(currentImageNumber))
                Catch ex As Exception

                Finally
                    incrementImageToLoad()
                End Try

            End If

        Else
            ' Without usable images, the first four boxes all show the same placeholder resource.
            PictureBox1.Image = My.Resources.MissingImages
            PictureBox2.Image = My.Resources.MissingImages
            PictureBox3.Image = My.Resources.MissingImages
            PictureBox4.Image = My.Resources.MissingImages
        End If

        ' The first four boxes are shown whatever the slot count, since it is never below 4.
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        PictureBox4.Visible = True

        ' Boxes five and beyond are filled only when the slot count reaches them. Example: 6 slots
        ' fills boxes five and six, and boxes seven to twelve stay hidden from frmLoad.
        If imageSlotsAvailable > 4 Then
            ' Uses the form's width, which frmLoad set from ImagePanelWidth, and the shared slot
            ' height.
            PictureBox5.Size = New Size(Me.Width, imageHeight)
            ' The vertical offset is imageHeight times the box's zero-based position, so each box
            ' sits directly under the one before it.
            PictureBox5.Location = New Point(0, imageHeight * 4)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox5.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        ' Continues from the index that box four left behind, so all boxes in one
                        ' tick show consecutive files.
                        PictureBox5.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox5.Image = My.Resources.MissingImages
            End If
            PictureBox5.Visible = True
        End If

        ' Sixth slot: present when there are at least 6 slots; it follows the same random,
        ' sequential or placeholder choice as the others.
        If imageSlotsAvailable > 5 Then
            PictureBox6.Size = New Size(Me.Width, imageHeight)
            PictureBox6.Location = New Point(0, imageHeight * 5)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox6.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox6.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox6.Image = My.Resources.MissingImages
            End If
            PictureBox6.Visible = True
        End If

        ' Seventh slot, placed at imageHeight times 6.
        If imageSlotsAvailable > 6 Then
            PictureBox7.Size = New Size(Me.Width, imageHeight)
            PictureBox7.Location = New Point(0, imageHeight * 6)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox7.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox7.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox7.Image = My.Resources.MissingImages
            End If
            PictureBox7.Visible = True
        End If


        ' Eighth slot, placed at imageHeight times 7.
        If imageSlotsAvailable > 7 Then
            PictureBox8.Size = New Size(Me.Width, imageHeight)
            PictureBox8.Location = New Point(0, imageHeight * 7)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox8.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox8.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox8.Image = My.Resources.MissingImages
            End If
            PictureBox8.Visible = True
        End If


        ' Ninth slot, placed at imageHeight times 8.
        If imageSlotsAvailable > 8 Then
            PictureBox9.Size = New Size(Me.Width, imageHeight)
            PictureBox9.Location = New Point(0, imageHeight * 8)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox9.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox9.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox9.Image = My.Resources.MissingImages
            End If
            PictureBox9.Visible = True
        End If


        ' Tenth slot, placed at imageHeight times 9.
        If imageSlotsAvailable > 9 Then
            PictureBox10.Size = New Size(Me.Width, imageHeight)
            PictureBox10.Location = New Point(0, imageHeight * 9)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox10.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox10.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox10.Image = My.Resources.MissingImages
            End If
            PictureBox10.Visible = True
        End If

        ' Eleventh slot, placed at imageHeight times 10.
        If imageSlotsAvailable > 10 Then
            PictureBox11.Size = New Size(Me.Width, imageHeight)
            PictureBox11.Location = New Point(0, imageHeight * 10)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox11.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox11.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox11.Image = My.Resources.MissingImages
            End If
            PictureBox11.Visible = True
        End If

        ' The twelfth box appears only when the slot count reaches the clamp maximum of 12.
        If imageSlotsAvailable > 11 Then
            PictureBox12.Size = New Size(Me.Width, imageHeight)
            PictureBox12.Location = New Point(0, imageHeight * 11)
            If validFolder Then
                If My.Settings.sponsorSelection = "Random" Then
                    Try
                        PictureBox12.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        PictureBox12.Load(ImageFiles(currentImageNumber))
                    Catch ex As Exception

                    Finally
                        ' After this box, currentImageNumber has moved on once for every visible
                        ' box, so the next tick begins just past the last file shown.
                        incrementImageToLoad()
                    End Try
                End If
            Else
                PictureBox12.Image = My.Resources.MissingImages
            End If
            PictureBox12.Visible = True
        End If

    End Sub

End Class
