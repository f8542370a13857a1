''' <summary>
''' One berry's record; a new instance leaves every field zero.
''' </summary>
Public Class CFriutData
    Public size As Integer
    Public hard As Byte
    Public count As Byte
    Public time As Byte
    Public dry As Byte
    Public hot As Byte
    Public acerbity As Byte
    Public sweet As Byte
    Public bitter As Byte
    Public acid As Byte
    Public velvet As Byte
End Class
