''' <summary>
''' Converts .NET images and icons into OLE picture objects by inheriting AxHost, whose protected
''' shared converter the public shared functions expose; icons go through a bitmap first.
''' </summary>
Friend Class PictureConverter
    Inherits System.Windows.Forms.AxHost

    ''' <summary>
    ''' Private, so the class is used only through its shared functions and is never created.
    ''' </summary>
    Private Sub New()
        MyBase.New(String.Empty)
    End Sub

    ' From System.Drawing.Image to stdole.StdPicture 
    Public Overloads Shared Function ImageToPictureDisp(ByVal image As System.Drawing.Image) As stdole.IPictureDisp
        Return DirectCast(GetIPictureDispFromPicture(image), stdole.IPictureDisp)
    End Function


    ' From System.Drawing.Icon to stdole.StdPicture 
    Public Overloads Shared Function IconToPictureDisp(ByVal icon As System.Drawing.Icon) As stdole.IPictureDisp
        Return ImageToPictureDisp(icon.ToBitmap())
    End Function

End Class
