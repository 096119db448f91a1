''' <summary>
''' Placeholder for the OK and Cancel button art, which is missing: each image is a blank bitmap.
''' </summary>
Public Module ButtonImages
    Public Function GetLeftButtonImage() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Function GetRightButtonImage() As Image
        Return New Bitmap(16, 16)
    End Function
End Module
