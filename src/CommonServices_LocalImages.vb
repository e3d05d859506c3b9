Imports System.Drawing

''' <summary>
''' Container of the library's own toolbar images, read by position through gLocalImageList
''' (BExImageServices.AddLocalBExImage asks for positions 0 to 76). The art is missing, so every
''' position holds a blank 16x16 placeholder.
''' </summary>
Public Class CommonServices_LocalImages
    Private Const cLocalImageCount As Integer = 77

    Public gLocalImageList As New ImageList

    Public Sub New()
        gLocalImageList.ImageSize = New Size(16, 16)
        For lIndex As Integer = 0 To cLocalImageCount - 1
            gLocalImageList.Images.Add(New Bitmap(16, 16))
        Next
    End Sub
End Class
