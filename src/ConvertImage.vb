Imports System.Drawing

Friend Class ConvertImage
    Inherits System.Windows.Forms.AxHost
    Public Sub New()
        ' This is the ActiveX control to be converted 
        MyBase.New("59EE46BA-677D-4d20-BF10-8D8067CB8B32")
    End Sub

    ' Method: Convert 
    Public Shared Function Convert(ByVal Image As Image) As stdole.IPictureDisp
        ' Converts to an IPicture, then casts it to the IPictureDisp interface that the caller
        ' receives.
        Return DirectCast(GetIPictureFromPicture(Image), stdole.IPictureDisp)
    End Function


End Class
