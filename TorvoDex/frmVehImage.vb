''' <summary>
''' Shows, picks and stores one vehicle image, with the private byte array b as the shared state.
''' Setting VehImgID loads the bytes, name and description through CalvaLia.csVehImages, and
''' ShowImage decodes b and scales it into the picture box. Choosing a file instead fills b from
''' disk. Saving writes b with the text fields, inserting when the image id is zero and updating
''' otherwise.
''' </summary>
Public Class frmVehImage

    Private lVehID, lVehImgID As Int64
    ReadOnly Property VehImage() As Byte()
        Get
            Return b
        End Get
    End Property
    Property VehID() As Int64
        Get
            Return lVehID
        End Get
        Set(ByVal Value As Int64)
            lVehID = Value
        End Set
    End Property
    Property VehImgID() As Int64
        Get
            Return lVehImgID
        End Get
        Set(ByVal Value As Int64)
            lVehImgID = Value
            ' Setting the id loads at once, so the picture box and text boxes must already exist.
            LoadVehImage()
        End Set
    End Property

    Private b As Byte()

    Private Sub LoadVehImage()
        'Loads Veh Image
        With New CalvaLia.csVehImages
            .VehImgID = lVehImgID
            .SelectVehImages()
            b = .VehImage
            ' With an empty array nothing is shown and the text boxes keep their current values.
            If b.Length > 0 Then
                'show the image
                Call ShowImage()
                Me.txtImageName.Text = .VehImgName
                Me.txtImageDescription.Text = .VehImgDesc
            End If
        End With
    End Sub

    Private Sub ShowImage()
        'Shows image in pic box
        Dim mStream As New System.IO.MemoryStream(b, True)
        mStream.Write(b, 0, b.Length)
        ' The write copies b onto itself and leaves the position at the end, so it is reset for
        ' Bitmap to read from the start.
        mStream.Position = 0
        Dim bm As New Bitmap(mStream)
        Dim itemBounds As New Rectangle()
        Dim sizeF As New SizeF()
        Dim factorF As Single
        itemBounds = Me.pbVehImage.ClientRectangle
        ' The image size is measured in inches (pixels divided by DPI); for example, 1200x900
        ' pixels at 300 DPI gives 4x3 inches.
        sizeF = New SizeF(bm.Width / bm.HorizontalResolution, bm.Height / bm.VerticalResolution)
        ' The smaller factor fits both dimensions and keeps the aspect ratio: a 400x200 box gives
        ' min(100, 66.7), so the result is 266x200 pixels.
        factorF = Math.Min(itemBounds.Width / sizeF.Width, itemBounds.Height / sizeF.Height)
        sizeF.Width = sizeF.Width * factorF
        sizeF.Height = sizeF.Height * factorF
        Me.pbVehImage.Image = New Bitmap(bm, sizeF.ToSize())


        bm.Dispose()
        mStream.Close()
    End Sub
    Private Sub SaveImage()
        'Saves image
        If (Me.pbVehImage.Image IsNot Nothing) Then
            With New CalvaLia.csVehImages
                .VehID = lVehID
                .VehImage = b
                .VehImgDesc = Me.txtImageDescription.Text
                .VehImgName = Me.txtImageName.Text
                ' Zero means no stored record yet; keeping the new id makes the next save an
                ' update.
                If lVehImgID = 0 Then
                    .InsertVehImages()
                    lVehImgID = .VehImgID
                Else
                    .VehImgID = lVehImgID
                    .UpdateVehImages()
                End If
                MessageBox.Show("Update complete.")
            End With
        Else
            MessageBox.Show("You must first select an image to save it.")
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdUpdateImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateImage.Click
        Call SaveImage()
    End Sub

    Private Sub cmdSelectImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectImage.Click
        If FileOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim s As String = FileOpenDlg.FileName

            Dim fStream As New System.IO.FileStream(s, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ' The array is sized exactly to the file length, which CInt limits to the Integer
            ' range.
            ReDim b(CInt(fStream.Length) - 1)
            fStream.Read(b, 0, CInt(fStream.Length))
            fStream.Close()

            Me.txtImageName.Text = System.IO.Path.GetFileNameWithoutExtension(s)

            Call ShowImage()
        End If
    End Sub
End Class
