Imports System.IO

''' <summary>
''' Base of the tests that need ROM files: each test gets its own folder, deleted afterwards. A ROM
''' is a sparse file holding only the header and the records a test writes.
''' </summary>
Public MustInherit Class RomTest
    Implements IDisposable

    ' The title that CROM.GetRomInfo reads from bytes 0-7, as ASCII codes; byte 8 is the edition
    ' letter.
    Private Shared ReadOnly Title() As Byte = {80, 79, 75, 69, 77, 79, 78, 32}
    Protected Const PM_Offset As Integer = &H1C6FA08
    Protected ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' letter is 68 or 80 (bytes 8 and 13), region is 74 or 69 (byte 15); word108 tells types 1
    ''' and 2 from 5 and 6. The defaults make a type 1 ROM.
    ''' </summary>
    Protected Function NewRom(Optional ByVal letter As Byte = 68, Optional ByVal region As Byte = 74, Optional ByVal word108 As Integer = 3500) As String
        Dim file As String = Path.Combine(Dir, Path.GetRandomFileName() & ".nds")
        Dim h(111) As Byte
        Title.CopyTo(h, 0)
        h(8) = letter : h(13) = letter : h(15) = region
        CTranslator.DBYTE(word108, h(108), h(109))
        Using fs As New FileStream(file, FileMode.CreateNew)
            fs.SetLength(&H2600000)
            fs.Write(h, 0, h.Length)
        End Using
        Return file
    End Function

    ''' <summary>
    ''' A recognised CROM on file, saving to a new path in the test's folder.
    ''' </summary>
    Protected Function Open(ByVal file As String) As CROM
        Dim rom As New CROM(file)
        Assert.True(rom.GetRomInfo())
        rom.SaveFile = Path.Combine(Dir, "saved.nds")
        Return rom
    End Function

    Protected Shared Sub Put(ByVal file As String, ByVal offset As Integer, ByVal ParamArray data() As Byte)
        Using fs As New FileStream(file, FileMode.Open)
            fs.Seek(offset, SeekOrigin.Begin)
            fs.Write(data, 0, data.Length)
        End Using
    End Sub

    Protected Shared Function Bytes(ByVal file As String, ByVal offset As Integer, ByVal count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Using fs As New FileStream(file, FileMode.Open, FileAccess.Read)
            fs.Seek(offset, SeekOrigin.Begin)
            fs.Read(data, 0, count)
        End Using
        Return data
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub
End Class
