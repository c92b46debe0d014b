' Plain stand-in for GdPicture14.GdPictureImaging, the imaging SDK's image engine, which can't be had: an engine object with no members, as src/ only creates it.
Namespace GdPicture14
    Public Class GdPictureImaging
    End Class
End Namespace
