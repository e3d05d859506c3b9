Imports System.Drawing

Public Class ImageTests

    <Fact>
    Public Sub LocalToolbarIconsLoadOncePerProperty()
        ' TLB_STD_CUT gives a position in BExIcons.ImageList; reading it again gives the same
        ' position, and other properties give other positions.
        Dim lPosition As Integer = BExIcons.TLB_STD_CUT
        Assert.Equal(New Size(16, 16), BExIcons.ImageList.Images(lPosition).Size)
        Assert.Equal(lPosition, BExIcons.TLB_STD_CUT)
        Assert.NotEqual(lPosition, BExIcons.TLB_STD_OPEN)
        Assert.NotEqual(BExIcons.QDV_MESSAGES, BExIcons.QDV_TECH_NAMES)
    End Sub

    <Fact>
    Public Sub AddedImagesAreFoundByKeyAndPosition()
        Dim lBitmap As New Bitmap(16, 16)
        lBitmap.SetPixel(3, 4, Color.Blue)
        ' AddImage returns the new position, which SAPImageListIndexByKey finds again under its
        ' key.
        Dim lPosition As Integer = BExImageServices.AddImage(lBitmap, "ImageTests.own")
        Assert.Equal(lPosition, BExImageServices.SAPImageListIndexByKey("ImageTests.own"))
        ' The stored image keeps its pixels, and SAPIconByImageListIndex makes a 16-pixel-wide
        ' icon from it.
        Assert.Equal(Color.Blue.ToArgb, CType(BExImageServices.SAPImageByImageListIndex(lPosition), Bitmap).GetPixel(3, 4).ToArgb)
        Assert.Equal(16, BExImageServices.SAPIconByImageListIndex(lPosition).Width)
        Assert.Equal(-1, BExImageServices.SAPImageListIndexByKey("ImageTests.unknown"))
        Dim lCount As Integer = BExImageServices.ImageList.Images.Count
        ' Adding a key that is already there returns its old position and leaves the count
        ' unchanged.
        Assert.Equal(lPosition, BExImageServices.AddImage(New Bitmap(16, 16), "ImageTests.own"))
        Assert.Equal(lCount, BExImageServices.ImageList.Images.Count)
        ' Positions at or past the end, or below zero, raise ArgumentOutOfRangeException.
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() BExImageServices.SAPImageByImageListIndex(BExImageServices.ImageList.Images.Count))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() BExImageServices.SAPIconByImageListIndex(-1))
    End Sub

    <Fact>
    Public Sub FileImagesLoadFromTheirUrnFolderOnce()
        ' The folder ends in "/" because the URN prefix is replaced by it before the file name.
        Dim lFolder As String = Path.Combine(Path.GetTempPath, "ImageTests." & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(lFolder)
        Using lBitmap As New Bitmap(20, 12)
            lBitmap.Save(lFolder & "picture.png", Imaging.ImageFormat.Png)
            ' Both files hold a 20 by 12 picture, so the same size checks apply to each.
            Using lIcon As Icon = Icon.FromHandle(lBitmap.GetHicon), lStream As New FileStream(lFolder & "picture.ico", FileMode.Create)
                lIcon.Save(lStream)
            End Using
        End Using
        BExFileServices.BExURNs("bwgif://") = lFolder
        Try
            For Each lName As String In {"bwgif://picture.png", "bwgif://picture.ico"}
                Dim lIcon As Icon = BExImageServices.SAPIcon(lName)
                Dim lImage As Image = BExImageServices.SAPImage(lName)
                Assert.Equal(20, lImage.Width)
                Assert.Equal(12, lImage.Height)
                Assert.Equal(20, lIcon.Width)
                ' Later calls with the same name give the same objects, so icons and images are
                ' loaded once and kept.
                Assert.Same(lIcon, BExImageServices.SAPIcon(lName))
                Assert.Same(lImage, BExImageServices.SAPImage(lName))
            Next
        Finally
            BExFileServices.BExURNs.Remove("bwgif://")
            Directory.Delete(lFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub RepaintColorDrawsABarAlongTheBottom()
        Dim lPosition As Integer = BExIcons.WAD_HELP
        BExIcons.RepaintColor(lPosition, Color.Red)
        Dim lBitmap As Bitmap = CType(BExIcons.ImageList.Images(lPosition), Bitmap)
        ' RepaintColor fills rows 12 to 15 from column 1 to 14 with the colour and leaves columns
        ' 0 and 15 transparent: a bar along the bottom four rows of the 16 by 16 image, one pixel
        ' in from each side.
        For lRow As Integer = 12 To 15
            Assert.Equal(0, lBitmap.GetPixel(0, lRow).A)
            Assert.Equal(0, lBitmap.GetPixel(15, lRow).A)
            For lColumn As Integer = 1 To 14
                Assert.Equal(Color.Red.ToArgb, lBitmap.GetPixel(lColumn, lRow).ToArgb)
            Next
        Next
    End Sub

End Class
