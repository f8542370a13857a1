' Reads and writes fixed-layout tables inside a ROM image: PM records, Road records, upgrade
' entries, level-up and inherit skill lists, skills, items, Friut records and two Other tables.
' GetRomInfo must run first. It inspects the header and sets sROMType to 1 to 6, or to 0 when the
' header is not recognised. Every other method exits early while sROMType is 0, and otherwise uses
' sROMType - 1 to pick base offsets from ROMInfo. Each Get* method reads one record or a whole
' list from File. Each Save* method prepares SaveFile as a copy of File, or backs File up when
' both are the same path, then writes the edited fields into SaveFile while taking untouched bytes
' from File. Get* methods take a 1-based record number, whereas element 0 of a Save* array is
' record 1; progress goes to an optional frmProcess through ShowMessage.
Imports System.IO

Public Class CROM
    ''' <summary>
    ''' Path of the ROM image that every Get* method reads and that Save* methods read unchanged
    ''' bytes from. sROMType is not recomputed when this changes, so GetRomInfo has to be called
    ''' again after setting a new path.
    ''' </summary>
    Dim rfile As String = ""
    ''' <summary>
    ''' Destination path for all Save* methods; no Get* method reads it.
    ''' </summary>
    Dim dfile As String = ""
    '钻石日文-官方版
    '珍珠日文-官方版
    '钻石英文-官方版
    '珍珠英文-官方版
    '钻石中文-YYJoy汉化版
    '珍珠中文-YYJoy汉化版
    Dim sROMType As Integer = 0
    ''' <summary>
    ''' Base offset of each table per ROM type. Every array holds six entries and is indexed with
    ''' sROMType - 1, so entry 0 serves type 1 and entry 5 serves type 6. Types 5 and 6 carry the
    ''' same values as types 1 and 2. Within the pairs 1/2 and 3/4, only Road_Offset differs.
    ''' </summary>
    Private Class ROMInfo
        Public PM_Offset(5) As Integer
        Public Road_Offset(5) As Integer
        Public Upgrade_offset(5) As Integer
        Public PM_Skill_offset(5) As Integer
        Public PM_Inherit_offset(5) As Integer
        Public Skill_Offset(5) As Integer
        Public Item_Offset(5) As Integer
        Public Friut_Offset(5) As Integer
        Public Other_IniPM_Offset(5) As Integer
        Public Other_IniPic_Offset(5) As Integer
        Public Sub New()
            ' These are absolute byte positions in the file; the Get* and Save* methods add the
            ' record stride times the record number to them.
            PM_Offset(0) = &H1C6FA08
            PM_Offset(1) = &H1C6FA08
            PM_Offset(2) = &H1C15A08
            PM_Offset(3) = &H1C15A08
            PM_Offset(4) = &H1C6FA08
            PM_Offset(5) = &H1C6FA08
            Road_Offset(0) = &H257EDEC
            Road_Offset(1) = &H25923EC
            Road_Offset(2) = &H2515BEC
            Road_Offset(3) = &H25291EC
            Road_Offset(4) = &H257EDEC
            Road_Offset(5) = &H25923EC
            Upgrade_offset(0) = &H1C76008
            Upgrade_offset(1) = &H1C76008
            Upgrade_offset(2) = &H1C1C008
            Upgrade_offset(3) = &H1C1C008
            Upgrade_offset(4) = &H1C76008
            Upgrade_offset(5) = &H1C76008
            PM_Skill_offset(0) = &H1C7D7E0
            PM_Skill_offset(1) = &H1C7D7E0
            PM_Skill_offset(2) = &H1C237E0
            PM_Skill_offset(3) = &H1C237E0
            PM_Skill_offset(4) = &H1C7D7E0
            PM_Skill_offset(5) = &H1C7D7E0
            PM_Inherit_offset(0) = &H168248
            PM_Inherit_offset(1) = &H168248
            PM_Inherit_offset(2) = &H165A68
            PM_Inherit_offset(3) = &H165A68
            PM_Inherit_offset(4) = &H168248
            PM_Inherit_offset(5) = &H168248
            Skill_Offset(0) = &H1DC86FC
            Skill_Offset(1) = &H1DC86FC
            Skill_Offset(2) = &H1D6E8FC
            Skill_Offset(3) = &H1D6E8FC
            Skill_Offset(4) = &H1DC86FC
            Skill_Offset(5) = &H1DC86FC
            Item_Offset(0) = &H2085028
            Item_Offset(1) = &H2085028
            Item_Offset(2) = &H2019428
            Item_Offset(3) = &H2019428
            Item_Offset(4) = &H2085028
            Item_Offset(5) = &H2085028
            ' Entries 2 and 3 (types 3 and 4) are zero here and in Other_IniPic_Offset, and
            ' SaveOtherData takes a zero offset as its signal to write nothing.
            Other_IniPM_Offset(0) = &H2C4C30
            Other_IniPM_Offset(1) = &H2C4C30
            Other_IniPM_Offset(2) = &H0
            Other_IniPM_Offset(3) = &H0
            Other_IniPM_Offset(4) = &H2C4C30
            Other_IniPM_Offset(5) = &H2C4C30
            Other_IniPic_Offset(0) = &H2C62A8
            Other_IniPic_Offset(1) = &H2C62A8
            Other_IniPic_Offset(2) = &H0
            Other_IniPic_Offset(3) = &H0
            Other_IniPic_Offset(4) = &H2C62A8
            Other_IniPic_Offset(5) = &H2C62A8
        End Sub
    End Class
    ''' <summary>
    ''' Created by both constructors and only read afterwards.
    ''' </summary>
    Dim Offset_Vector As ROMInfo
    '对于官方版，可以根据总大小（到第一个数组之前）和一个开头的特定字符进行区分。
    '不同版本ROM的主要区别：
    '1.起始部分的版本信息不同
    '2.大部分的数据位置不同
    '因此通过分析ROM可以识别不同的ROM

    Public Property File() As String
        Set(ByVal value As String)
            rfile = value
        End Set
        Get
            Return rfile
        End Get
    End Property
    ''' <summary>
    ''' Get* methods never read this path, so data saved to a different file is only seen through
    ''' Get* after File is pointed at it and GetRomInfo is rerun.
    ''' </summary>
    Public Property SaveFile() As String
        Set(ByVal value As String)
            dfile = value
        End Set
        Get
            Return dfile
        End Get
    End Property
    ''' <summary>
    ''' Stays 0 until GetRomInfo recognises the file; values 1 to 6 match the labels in ROMTypeDES
    ''' and ROMInfo entry sROMType - 1.
    ''' </summary>
    Public ReadOnly Property ROMType() As Integer
        Get
            Return sROMType
        End Get
    End Property
    ''' <summary>
    ''' Maps sROMType to a display label; 0 and any value outside 1 to 6 give the unknown label.
    ''' </summary>
    Public ReadOnly Property ROMTypeDES() As String
        Get
            Select Case sROMType
                Case 1
                    Return "钻石日文-官方版"
                Case 2
                    Return "珍珠日文-官方版"
                Case 3
                    Return "钻石英文-官方版"
                Case 4
                    Return "珍珠英文-官方版"
                Case 5
                    Return "钻石中文-YYJoy汉化版"
                Case 6
                    Return "珍珠中文-YYJoy汉化版"
                Case Else
                    Return "未知"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' sROMType stays 0, so every Get* and Save* method does nothing until File is set and
    ''' GetRomInfo returns True.
    ''' </summary>
    Public Sub New()
        rfile = ""
        Offset_Vector = New ROMInfo
    End Sub
    ''' <summary>
    ''' Stores the path only; the header is not inspected until GetRomInfo is called.
    ''' </summary>
    Public Sub New(ByVal romfile As String)
        rfile = romfile
        Offset_Vector = New ROMInfo
    End Sub

    ''' <summary>
    ''' Identifies the ROM type from the first 112 bytes, stores it in sROMType and returns True for
    ''' types 1 to 6. A missing file returns False and leaves sROMType as it was. An unrecognised
    ''' header, or any I/O exception, sets sROMType to 0.
    ''' </summary>
    Public Function GetRomInfo() As Boolean
        If IO.File.Exists(rfile) = False Then Return False
        Try
            ' The stream is closed right after the single read; every other method opens its own
            ' stream, so no file handle is held between calls.
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(111) As Byte
            ' A file shorter than 112 bytes leaves the tail of Buff at zero, so the header checks
            ' below simply fail to match.
            fs.Read(Buff, 0, Buff.Length)
            fs.Close()
            fs.Dispose()
            ' Each branch needs the trimmed first 9 bytes as ASCII text plus exact values at bytes
            ' 13 and 15. The two branches with byte 15 equal to 74 are split again by the 16-bit
            ' value built from bytes 108 and 109. One exact value there selects type 1 (or type 2
            ' in the next branch), and any other value selects type 5 (or type 6).
            If Trim(System.Text.Encoding.ASCII.GetString(Buff, 0, 9)) = "POKEMON D" And Buff(13) = 68 And Buff(15) = 74 Then
                If DOWRD(Buff(108), Buff(109)) = 3500 Then
                    sROMType = 1
                Else
                    sROMType = 5
                End If
            ElseIf Trim(System.Text.Encoding.ASCII.GetString(Buff, 0, 9)) = "POKEMON P" And Buff(13) = 80 And Buff(15) = 74 Then
                If DOWRD(Buff(108), Buff(109)) = 42380 Then
                    sROMType = 2
                Else
                    sROMType = 6
                End If
            ElseIf Trim(System.Text.Encoding.ASCII.GetString(Buff, 0, 9)) = "POKEMON D" And Buff(13) = 68 And Buff(15) = 69 Then
                sROMType = 3
            ElseIf Trim(System.Text.Encoding.ASCII.GetString(Buff, 0, 9)) = "POKEMON P" And Buff(13) = 80 And Buff(15) = 69 Then
                sROMType = 4
            Else
                ' Zero blocks every other method, since each tests sROMType before touching the
                ' file.
                sROMType = 0
                Return False
            End If
            Return True
        Catch
            sROMType = 0
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Reads one PM record into a new CPMData and hands it back through pData. index is 1-based:
    ''' index 1 reads at PM_Offset and index 3 at PM_Offset + 88. When the file is missing or
    ''' sROMType is 0, pData is left as passed in. When reading throws, the exception is swallowed
    ''' and pData still receives the new object, default or partly filled.
    ''' </summary>
    Public Sub GetPMData(ByVal index As Integer, ByRef pData As CPMData)
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub '文件不存在或未获得ROM信息，直接跳出
        Dim xData As New CPMData
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read) '创建fs文件流
            ' 43 bytes (0 to 42) are read from each 44-byte slot; the last byte of the slot is
            ' never touched by GetPMData or SavePMData.
            Dim Buff(42) As Byte
            ' Seeking past the end of the file does not throw; Read then returns 0 bytes and Buff
            ' stays all zero, so an index beyond the table yields an all-zero record.
            fs.Seek(Offset_Vector.PM_Offset(sROMType - 1) + 44 * (index - 1), IO.SeekOrigin.Begin) '指针P
            fs.Read(Buff, 0, Buff.Length)
            fs.Close()
            fs.Dispose()
            '--seek方法---
            'Seek()方法设定当前文件stream的读取位置。假定要从文件的第200个字节读取数据，需要把文件的指针（或定位器）移动到第200个字节处，然后再开始读取数据。
            '可以通过Seek()方法来移动文件的指针。该方法需要两个参数：Offset和Origin。
            'Offset表示要求移动的字节数，long类型。Origin表示移动的起始点（指从何处起Offset个字节），Origin是SeekOrigin类型。
            'SeekOrigin是一个枚举类型，可接受下面三个值：
            '（1）SeekOrigin.Begin：指定从流开头处开始移动；
            '（2）SeekOrigin.Current：指定从流当前位置开始移动；
            '（3）SeekOrigin.End：指定从流尾开始移动。
            With xData
                .ZZHP = Buff(0)
                .ZZAttack = Buff(1)
                .ZZDefence = Buff(2)
                .ZZSpeed = Buff(3)
                .ZZSAttack = Buff(4)
                .ZZSDefence = Buff(5)
                .pmType(0) = Buff(6)
                .pmType(1) = Buff(7)
                .CatchPer = Buff(8)
                .BasicExp = Buff(9)
                ' The three 16-bit fields are combined from byte pairs by DOWRD. SavePMData splits
                ' them back into the same pairs with DBYTE, so the two helpers have to stay
                ' inverse to each other for values to round-trip.
                .pmNL = DOWRD(Buff(10), Buff(11))
                .Item50 = DOWRD(Buff(12), Buff(13))
                .Item5 = DOWRD(Buff(14), Buff(15))
                .Sex = Buff(16)
                .EggCount = Buff(17)
                .Familiarity = Buff(18)
                .ExpType = Buff(19)
                .EggGroup(0) = Buff(20)
                .EggGroup(1) = Buff(21)
                .Identity(0) = Buff(22)
                .Identity(1) = Buff(23)
                ' Bytes 25 to 27 map to no field; SavePMData keeps them by copying them from File.
                .Escape = Buff(24)
                ' Bytes 28 to 40 are 13 flag bytes giving 104 pMachine entries: bit j of byte i
                ' becomes entry (i - 28) * 8 + j. For example, bit 3 of byte 30 is entry 19, and a
                ' value of 5 in byte 28 sets entries 0 and 2.
                Dim i As Integer, j As Integer
                '逆向倒置 解析
                For i = 28 To 40
                    For j = 7 To 0 Step -1
                        ' And with 2 ^ j isolates one bit, and CBool turns any non-zero result
                        ' into True.
                        .pMachine((i - 28) * 8 + j) = CBool(Buff(i) And 2 ^ j)
                    Next
                Next
            End With
        Catch
        End Try
        ' Assigned outside the Try, so once the early exit is passed the caller always gets an
        ' object back.
        pData = xData
    End Sub
    ''' <summary>
    ''' Writes pData(k) into PM slot k + 1 of SaveFile, so element 0 matches GetPMData(1), and
    ''' Nothing elements are skipped. Returns False when File is missing, the type is unknown or a
    ''' stream step throws. The copy and backup steps run before the Try, so their exceptions reach
    ''' the caller instead.
    ''' </summary>
    Public Function SavePMData(ByRef pData() As CPMData, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False '文件不存在或未获得ROM信息，直接跳出  
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' This preparation is shared by every Save* method. If SaveFile exists and its trimmed
        ' text equals File, File is backed up first unless bJump is True. If SaveFile is a
        ' different file whose size differs from File, it is replaced by a fresh copy of File. If
        ' it does not exist, File is copied to it. A same-size SaveFile is kept, so successive
        ' Save* calls build up in one destination.
        If IO.File.Exists(dfile) = True Then
            '如果文件或目录存在的话··
            Dim sData As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData.DirectoryName) '创建指定路径中的所有目录与子目录。
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                ' The backup name appends the current time as text, with ':', space, '/' and '\'
                ' replaced by '-', plus '.bak'. Date.Now.ToString follows the current culture.
                ' File.Copy does not overwrite, so a name matching an existing backup throws here,
                ' outside the Try.
                IO.File.Copy(rfile, rfile & "." & Date.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                ' Deleting and recopying discards whatever earlier saves left in SaveFile.
                If sData.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
            '保存目的文件，而且文件大小与源不同，则删除，然后copy
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
                '保存目的文件不存在，则copy成目的文件
            End If
        End If
        ' fs reads the current record from File and fs2 writes it to SaveFile. Because the read
        ' comes first, bytes that no field covers are taken from File rather than from what
        ' SaveFile already held.
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            ' When File and SaveFile are the same path, both streams open one file;
            ' FileShare.ReadWrite on both lets the second open succeed.
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite) '定义filestream
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff(42) As Byte
            Dim index As Integer, i As Integer, j As Integer, t As Byte
            '定义2个filestream一个读取，一个写入
            ShowMessage(frmProc, "写入PM数据", "")
            ' An empty pData runs no iterations and still reports True.
            For index = 0 To pData.Length - 1
                ShowMessage(frmProc, "写入PM数据", "写入 No." & (index + 1).ToString & " 中")
                ' Pumps window messages on every record, so the caller's UI stays responsive even
                ' when frmProc is Nothing and ShowMessage does nothing.
                Application.DoEvents()
                ' Zero-based here: index 0 is the first slot, whereas GetPMData subtracts 1 from
                ' its argument.
                fs.Seek(Offset_Vector.PM_Offset(sROMType - 1) + 44 * index, IO.SeekOrigin.Begin)
                fs.Read(Buff, 0, Buff.Length)
                ' A Nothing element gets no seek and no write, so that slot of SaveFile keeps
                ' whatever it held.
                If pData(index) Is Nothing = False Then
                    With pData(index)
                        Buff(0) = .ZZHP
                        Buff(1) = .ZZAttack
                        Buff(2) = .ZZDefence
                        Buff(3) = .ZZSpeed
                        Buff(4) = .ZZSAttack
                        Buff(5) = .ZZSDefence
                        Buff(6) = .pmType(0)
                        Buff(7) = .pmType(1)
                        Buff(8) = .CatchPer
                        Buff(9) = .BasicExp
                        DBYTE(.pmNL, Buff(10), Buff(11))
                        DBYTE(.Item50, Buff(12), Buff(13))
                        DBYTE(.Item5, Buff(14), Buff(15))
                        Buff(16) = .Sex
                        Buff(17) = .EggCount
                        Buff(18) = .Familiarity
                        Buff(19) = .ExpType
                        Buff(20) = .EggGroup(0)
                        Buff(21) = .EggGroup(1)
                        Buff(22) = .Identity(0)
                        Buff(23) = .Identity(1)
                        Buff(24) = .Escape

                        '逆向倒置 解析
                        For i = 28 To 40
                            ' Rebuilds each flag byte from bit 7 down to bit 0 by doubling, the
                            ' reverse of the read in GetPMData. Example: for byte 30, entries 16
                            ' to 23 set to False, True and then six False give t = 2, so only bit
                            ' 1 (entry 17) is set.
                            t = 0
                            For j = 7 To 0 Step -1
                                t = t * 2 + IIf(.pMachine((i - 28) * 8 + j), 1, 0)
                            Next
                            Buff(i) = t
                        Next
                        '写入filestream
                        fs2.Seek(Offset_Vector.PM_Offset(sROMType - 1) + 44 * index, IO.SeekOrigin.Begin)
                        ' The full 43-byte buffer is written, so the unmapped bytes read from File
                        ' go into SaveFile along with the edited fields.
                        fs2.Write(Buff, 0, Buff.Length)
                    End With
                End If
            Next
            '修改数据操作完成，fs流关闭
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            ' Reached only after every non-Nothing element has been written and both streams have
            ' been closed.
            Return True
        Catch ex As Exception
            '错误处理
            If fs IsNot Nothing Then fs.Close()
            ' On failure the streams are closed, the message is shown on the form and False is
            ' returned; slots written before the exception stay changed in SaveFile.
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sets the two labels of the progress form and pumps pending window messages; with no form
    ''' given it does nothing.
    ''' </summary>
    Private Sub ShowMessage(ByRef frmProc As frmProcess, ByVal op As String, ByVal msg As String)
        If frmProc Is Nothing = False Then
            frmProc.labOP.Text = "目前操作：" & op
            frmProc.labMessage.Text = "处理信息：" & msg
            Application.DoEvents()
        End If
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''
    '界面-神奇宝贝-ROAD设置
    '''''''''''''''''''''''''''''''''''''''''''
    Public Sub GetRoadData(ByVal index As Integer, ByRef pData As CRoadData)
        ' Reads one 424-byte Road record (1-based index) into a new CRoadData. Bytes 0 to 3 hold
        ' grass.AppPer in byte 0, and bytes 4 to 99 are 12 eight-byte grass slots. Bytes 100 to
        ' 139 and 164 to 203 hold ten 4-byte entries each, for backup1 and backup2. Four more
        ' blocks start at 204, 292, 336 and 380; each is a 4-byte header with AppPer in byte 0,
        ' followed by five eight-byte slots.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim xData As New CRoadData
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(7) As Byte
            ' Example: index 2 starts at Road_Offset + 424.
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1), IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, 4)
            xData.grass.AppPer = Buff(0)
            For i As Integer = 0 To 11
                ' In a grass slot, byte 0 is the level and bytes 4 and 5 form the ID; the other
                ' bytes are read but not stored.
                fs.Read(Buff, 0, Buff.Length)
                xData.grass.Level(i) = Buff(0)
                xData.grass.ID(i) = DOWRD(Buff(4), Buff(5))
            Next
            ' The grass block already ends at 100 (4 + 12 * 8); seeking explicitly keeps each
            ' block independent of how far the previous one read.
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1) + 100, IO.SeekOrigin.Begin)
            For i As Integer = 0 To 9
                ' Only the first two of each four bytes are used. Bytes 140 to 163, between
                ' backup1 and backup2, are never read.
                fs.Read(Buff, 0, 4)
                xData.backup1.ID(i) = DOWRD(Buff(0), Buff(1))
            Next
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1) + 164, IO.SeekOrigin.Begin)
            For i As Integer = 0 To 9
                fs.Read(Buff, 0, 4)
                xData.backup2.ID(i) = DOWRD(Buff(0), Buff(1))
            Next
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1) + 204, IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, 4)
            xData.surf.AppPer = Buff(0)
            For i As Integer = 0 To 4
                fs.Read(Buff, 0, Buff.Length)
                ' For the surf and fish blocks, byte 0 of a slot is uLevel and byte 1 is lLevel.
                ' The surf block ends at byte 248, so bytes 248 to 291 belong to no field.
                xData.surf.uLevel(i) = Buff(0) : xData.surf.lLevel(i) = Buff(1)
                xData.surf.ID(i) = DOWRD(Buff(4), Buff(5))
            Next
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1) + 292, IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, 4)
            xData.fish_pool.AppPer = Buff(0)
            For i As Integer = 0 To 4
                fs.Read(Buff, 0, Buff.Length)
                xData.fish_pool.uLevel(i) = Buff(0) : xData.fish_pool.lLevel(i) = Buff(1)
                xData.fish_pool.ID(i) = DOWRD(Buff(4), Buff(5))
            Next
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1) + 336, IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, 4)
            xData.fish_normal.AppPer = Buff(0)
            For i As Integer = 0 To 4
                fs.Read(Buff, 0, Buff.Length)
                xData.fish_normal.uLevel(i) = Buff(0) : xData.fish_normal.lLevel(i) = Buff(1)
                xData.fish_normal.ID(i) = DOWRD(Buff(4), Buff(5))
            Next
            fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * (index - 1) + 380, IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, 4)
            xData.fish_good.AppPer = Buff(0)
            For i As Integer = 0 To 4
                fs.Read(Buff, 0, Buff.Length)
                xData.fish_good.uLevel(i) = Buff(0) : xData.fish_good.lLevel(i) = Buff(1)
                xData.fish_good.ID(i) = DOWRD(Buff(4), Buff(5))
            Next
            fs.Close()
            fs.Dispose()
        Catch
        End Try
        ' Any exception in the reads above is swallowed, and pData then receives whatever was
        ' filled before it.
        pData = xData
    End Sub
    ''' <summary>
    ''' Writes rData(k) into Road record k + 1 using GetRoadData's layout. Each chunk is read from
    ''' File with the same sizes, the mapped bytes are replaced, and the chunk is written at the
    ''' same position in SaveFile. Bytes outside the fields, such as 140 to 163 and 248 to 291, are
    ''' never written, so SaveFile keeps its own values there.
    ''' </summary>
    Public Function SaveRoadData(ByRef rData() As CRoadData, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData, also outside the Try.
        If IO.File.Exists(dfile) = True Then
            ' rData2 is the FileInfo of File; the name rData already belongs to the parameter.
            Dim sData As New FileInfo(dfile), rData2 As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData.Length <> rData2.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite) '定义filestream读取
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite) '定义filestream写入
            Dim Buff(7) As Byte
            Dim index As Integer, i As Integer, j As Integer
            ShowMessage(frmProc, "写入分布率数据", "")
            For index = 0 To rData.Length - 1
                ShowMessage(frmProc, "写入分布率数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                ' fs is positioned even for a Nothing element but only used inside the check.
                ' Every later block re-seeks both streams, so no offset drift carries from one
                ' record to the next.
                fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index, IO.SeekOrigin.Begin)
                If rData(index) Is Nothing = False Then
                    fs.Read(Buff, 0, 4)
                    Buff(0) = rData(index).grass.AppPer
                    ' fs2 is positioned after fs reads the header, so both then advance by the
                    ' same chunk sizes through the 12 grass slots without further seeks.
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index, IO.SeekOrigin.Begin)
                    fs2.Write(Buff, 0, 4)
                    For i = 0 To 11
                        fs.Read(Buff, 0, Buff.Length)
                        Buff(0) = rData(index).grass.Level(i)
                        ' The 16-bit ID goes into bytes 4 and 5, the pair GetRoadData combines
                        ' with DOWRD.
                        DBYTE(rData(index).grass.ID(i), Buff(4), Buff(5))
                        fs2.Write(Buff, 0, Buff.Length) '写入filestream
                    Next
                    fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 100, IO.SeekOrigin.Begin)
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 100, IO.SeekOrigin.Begin)
                    For i = 0 To 9
                        fs.Read(Buff, 0, 4)
                        ' Only bytes 0 and 1 of each 4-byte entry change; bytes 2 and 3 come from
                        ' File.
                        DBYTE(rData(index).backup1.ID(i), Buff(0), Buff(1))
                        fs2.Write(Buff, 0, 4)
                    Next
                    fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 164, IO.SeekOrigin.Begin)
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 164, IO.SeekOrigin.Begin)
                    For i = 0 To 9
                        fs.Read(Buff, 0, 4)
                        DBYTE(rData(index).backup2.ID(i), Buff(0), Buff(1))
                        fs2.Write(Buff, 0, 4)
                    Next
                    fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 204, IO.SeekOrigin.Begin)
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 204, IO.SeekOrigin.Begin)
                    fs.Read(Buff, 0, 4)
                    ' The surf, fish_pool, fish_normal and fish_good blocks repeat the same
                    ' pattern: a 4-byte header carrying AppPer, then five 8-byte slots with both
                    ' level bytes and the ID.
                    Buff(0) = rData(index).surf.AppPer
                    fs2.Write(Buff, 0, 4)
                    For i = 0 To 4
                        fs.Read(Buff, 0, Buff.Length)
                        Buff(0) = rData(index).surf.uLevel(i) : Buff(1) = rData(index).surf.lLevel(i)
                        DBYTE(rData(index).surf.ID(i), Buff(4), Buff(5))
                        fs2.Write(Buff, 0, Buff.Length)
                    Next
                    fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 292, IO.SeekOrigin.Begin)
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 292, IO.SeekOrigin.Begin)
                    fs.Read(Buff, 0, 4)
                    Buff(0) = rData(index).fish_pool.AppPer
                    fs2.Write(Buff, 0, 4)
                    For i = 0 To 4
                        fs.Read(Buff, 0, Buff.Length)
                        Buff(0) = rData(index).fish_pool.uLevel(i) : Buff(1) = rData(index).fish_pool.lLevel(i)
                        DBYTE(rData(index).fish_pool.ID(i), Buff(4), Buff(5))
                        fs2.Write(Buff, 0, Buff.Length)
                    Next
                    fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 336, IO.SeekOrigin.Begin)
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 336, IO.SeekOrigin.Begin)
                    fs.Read(Buff, 0, 4)
                    Buff(0) = rData(index).fish_normal.AppPer
                    fs2.Write(Buff, 0, 4)
                    For i = 0 To 4
                        fs.Read(Buff, 0, Buff.Length)
                        Buff(0) = rData(index).fish_normal.uLevel(i) : Buff(1) = rData(index).fish_normal.lLevel(i)
                        DBYTE(rData(index).fish_normal.ID(i), Buff(4), Buff(5))
                        fs2.Write(Buff, 0, Buff.Length)
                    Next
                    fs.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 380, IO.SeekOrigin.Begin)
                    fs2.Seek(Offset_Vector.Road_Offset(sROMType - 1) + 424 * index + 380, IO.SeekOrigin.Begin)
                    fs.Read(Buff, 0, 4)
                    Buff(0) = rData(index).fish_good.AppPer
                    fs2.Write(Buff, 0, 4)
                    For i = 0 To 4
                        fs.Read(Buff, 0, Buff.Length)
                        Buff(0) = rData(index).fish_good.uLevel(i) : Buff(1) = rData(index).fish_good.lLevel(i)
                        DBYTE(rData(index).fish_good.ID(i), Buff(4), Buff(5))
                        fs2.Write(Buff, 0, Buff.Length)
                    Next
                End If
            Next
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    ''''''''''''''''''''''''''''''''''''
    '界面-神奇宝贝-升级设置
    ''''''''''''''''''''''''''''''''''''
    Public Sub GetUpgradeData(ByVal index As Integer, ByRef uData As CUpgradeData)
        ' Reads seven 6-byte entries (42 bytes) from a 44-byte-stride Upgrade record, with a
        ' 1-based index. Each entry is three 16-bit values: uType, Condition and toPM. Bytes 42
        ' and 43 of the slot are never read.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim xData As New CUpgradeData
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(5) As Byte
            ' Example: index 4 starts at Upgrade_offset + 132.
            fs.Seek(Offset_Vector.Upgrade_offset(sROMType - 1) + 44 * (index - 1), IO.SeekOrigin.Begin)
            For i As Integer = 0 To 6
                fs.Read(Buff, 0, Buff.Length)
                With xData.items(i)
                    .uType = DOWRD(Buff(0), Buff(1))
                    .Condition = DOWRD(Buff(2), Buff(3))
                    .toPM = DOWRD(Buff(4), Buff(5))
                End With
            Next
            fs.Close()
            fs.Dispose()
        Catch
        End Try
        uData = xData
    End Sub
    ''''''''''''''移动数据
    Public Function SaveUpgradeData(ByRef uData() As CUpgradeData, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        ' Writes uData(k) to Upgrade record k + 1. Entries whose uType is 0 are removed by
        ' shifting later entries down, and FixData(j) runs before entry j is written. The shifting
        ' happens on the caller's objects, so uData shows the compacted order after the call.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData.
        If IO.File.Exists(dfile) = True Then
            Dim sData As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite) : fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff(5) As Byte
            Dim index As Integer, j As Integer, k As Integer
            '---FileStream类的Write方法---
            'Write方法定义在Stream基类中，所有Stream类都要重载它，在FileStream中实现对应方法。该方法有一个重载版本，具体原形为：Public Overrides Sub Write(ByVal array() As Byte, ByVal offset As Integer, ByVal count As Integer)
            'Write函数的参数为要写到文件的字节数组，一个开始写入的起始索引，要写入的字节数。这个重载版本的Write对数组指定的数据进行写入时，只支持写入按字节读取的数据，不能把文本数据直接写入。要写入其他类型的数据，需要先把它们转换为字节串。
            ShowMessage(frmProc, "写入升级数据", "")
            For index = 0 To uData.Length - 1
                ShowMessage(frmProc, "写入升级数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                ' Both streams point at the record start; the seven 6-byte entries are then
                ' written one after another with no further seek.
                fs.Seek(Offset_Vector.Upgrade_offset(sROMType - 1) + 44 * index, IO.SeekOrigin.Begin)
                fs2.Seek(Offset_Vector.Upgrade_offset(sROMType - 1) + 44 * index, IO.SeekOrigin.Begin)
                If uData(index) Is Nothing = False Then
                    For j = 0 To 6
                        ' Every byte read here is overwritten before the write, so this read only
                        ' keeps fs moving; nothing from File survives in these 42 bytes.
                        fs.Read(Buff, 0, Buff.Length)
                        With uData(index)
                            '删除数据
                            If .items(j).uType = 0 Then
                                ' Removes empty entry j by moving entries j + 1 to 6 down one
                                ' place and marking entry 6 empty. Example: uType values 4, 0, 7,
                                ' 5, 0, 0, 0 become 4, 7, 5, 0, 0, 0, 0 before entry 1 is written.
                                For k = j + 1 To 6
                                    .items(k - 1).Copy(.items(k))
                                    '数据重写位置
                                Next
                                ' j + 1 < 7 holds for every j from 0 to 5; at j = 6 there is no
                                ' later entry to move.
                                If j + 1 < 7 Then .items(6).uType = 0 '由于数据重写位置，这个位置必须为空
                            End If
                            '修正数据
                            .FixData(j)
                            '写入数据
                            DBYTE(.items(j).uType, Buff(0), Buff(1))
                            DBYTE(.items(j).Condition, Buff(2), Buff(3))
                            DBYTE(.items(j).toPM, Buff(4), Buff(5))
                            ' Each write is six bytes, so fs2 stays aligned with the entry loop.
                            fs2.Write(Buff, 0, Buff.Length)
                        End With
                    Next
                End If
            Next
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    '''''''''''''''''''''''''
    '界面-神奇宝贝-技能设置
    '''''''''''''''''''''''''
    Public Sub GetPMSkillData(ByRef sData() As CPMSkills)
        ' Gives every element of sData a fresh CPMSkills and fills them from one sequential list
        ' starting at PM_Skill_offset. Each element's entries run until the word 65535, and the
        ' next element starts straight after it. Zero words are skipped, which passes over the
        ' padding word that SavePMSkillData adds to keep each list a multiple of four bytes. The
        ' caller sizes the array, and its length decides how many lists are read.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim buff0 As Byte, j As Integer
        buff0 = 0
        j = 0
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(1) As Byte
            fs.Seek(Offset_Vector.PM_Skill_offset(sROMType - 1), IO.SeekOrigin.Begin)
            For i As Integer = 0 To sData.Length - 1
                If sData(i) Is Nothing = False Then
                    sData(i) = Nothing
                End If
                ' Any existing object is dropped and replaced, so no entries from an earlier load
                ' remain.
                sData(i) = New CPMSkills
                Do
                    fs.Read(Buff, 0, Buff.Length)
                    If DOWRD(Buff(0), Buff(1)) = 0 Then
                    ElseIf DOWRD(Buff(0), Buff(1)) = 65535 Then
                        Exit Do
                    Else
                        ' The second byte holds twice the level plus the ninth bit of the skill
                        ' ID, as written by SavePMSkillData. Example: ID 300 at level 15 is stored
                        ' as 300 Mod 256 = 44 and 2 * 15 + 1 = 31. The byte 31 is odd, so 30 / 2
                        ' gives level 15 and 1 is passed as the upper byte beside 44.
                        If Buff(1) Mod 2 = 1 Then
                            Buff(1) -= 1
                            sData(i).push(Buff(1) / 2, DOWRD(Buff(0), 1), False) '通过/2获得level的实际值，技能ID+256
                        Else
                            sData(i).push(Buff(1) / 2, DOWRD(Buff(0), 0), False)
                        End If
                    End If
                Loop
            Next
            fs.Close()
            fs.Dispose()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the whole level-up list area from PM_Skill_offset in sequence. For each element it
    ''' writes no + 1 entries and a 65535 terminator, padded with a zero word to a multiple of four
    ''' bytes. Records are not re-seeked, so a list that grows or shrinks moves where every later
    ''' list lands. Returns True without writing when sData(0) is Nothing.
    ''' </summary>
    Public Function SavePMSkillData(ByRef sData() As CPMSkills, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        If sData(0) Is Nothing = True Then Return True
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData.
        If IO.File.Exists(dfile) = True Then
            Dim sData2 As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData2.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData2.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff() As Byte, len As Integer
            Dim index As Integer, i As Integer
            fs.Seek(Offset_Vector.PM_Skill_offset(sROMType - 1), IO.SeekOrigin.Begin)
            ' Both streams start together, and because fs reads as many bytes as fs2 writes, they
            ' stay level for the whole run.
            fs2.Seek(Offset_Vector.PM_Skill_offset(sROMType - 1), IO.SeekOrigin.Begin) '定位fs2和fs1的位置相等
            ShowMessage(frmProc, "写入升级技能数据", "")
            For index = 0 To sData.Length - 1
                ShowMessage(frmProc, "写入升级技能数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                ' Length in bytes is no + 1 entries plus the terminator, two bytes each, rounded
                ' up to a multiple of four. Example: no = 2 gives 4 * 2 = 8, already aligned; no =
                ' 3 gives 10, padded to 12 with the zero word in bytes 10 and 11.
                len = (sData(index).no + 2) * 2
                If len Mod 4 > 0 Then len += 2
                ReDim Buff(len - 1)
                ' Reading the same length from the source keeps fs level with fs2. The padding
                ' bytes are then cleared to zero.
                fs.Read(Buff, 0, Buff.Length)
                DBYTE(0, Buff(Buff.Length - 2), Buff(Buff.Length - 1))
                With sData(index)
                    ' Each entry's low byte is SkillID Mod 256 and its high byte is 2 * Level plus
                    ' SkillID \ 256, so IDs must stay below 512 to read back. A level above 127,
                    ' or a high byte above 255, overflows the Byte and lands in the Catch, leaving
                    ' the earlier lists already written.
                    For i = 0 To sData(index).no
                        Buff(i * 2) = sData(index).SkillID(i) Mod 256
                        Buff(i * 2 + 1) = 2 * sData(index).Level(i) + Math.Floor(sData(index).SkillID(i) / 256)
                    Next
                    ' The terminator sits right after the last entry, at byte (no + 1) * 2; when
                    ' no padding is needed it overwrites the zero set above.
                    DBYTE(65535, Buff((sData(index).no + 1) * 2), Buff((sData(index).no + 1) * 2 + 1))
                    fs2.Write(Buff, 0, Buff.Length)
                End With
            Next
            '读写完毕，关闭流文件
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    '''''''''''''''''''''''''''
    '界面-神奇宝贝
    '''''''''''''''''''''''''''
    Public Sub GetPMInheritData(ByRef sData() As CPMSkills) '结构同上一个
        '一开始的道理和上一个一致
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim buff0 As Byte, j As Integer
        buff0 = 0
        j = 0
        ' Every element is replaced by an empty CPMSkills first, so elements with no block in the
        ' file come back empty rather than keeping old data.
        For i As Integer = 0 To sData.Length - 1
            If sData(i) Is Nothing = False Then
                sData(i) = Nothing
            End If
            sData(i) = New CPMSkills
        Next
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(1) As Byte
            Dim curIDX As Integer
            ' The table is one run of words ending at 65535. A word above 20000 switches the
            ' target element, and any other word is added to the current element.
            fs.Seek(Offset_Vector.PM_Inherit_offset(sROMType - 1), IO.SeekOrigin.Begin)
            curIDX = 0 '检测到一个神奇宝贝的起始符号时，就改变curIDX的值
            Dim bError As Boolean = False
            fs.Read(Buff, 0, Buff.Length)
            While DOWRD(Buff(0), Buff(1)) <> 65535
                If DOWRD(Buff(0), Buff(1)) > 20000 Then
                    ' Example: word 20025 sets curIDX to 24. Words before the first marker go to
                    ' element 0. A marker beyond the array length throws on the next push, and the
                    ' Catch then leaves the lists filled so far.
                    curIDX = DOWRD(Buff(0), Buff(1)) - 20000 - 1
                Else
                    ' Decoded the same way as in GetPMSkillData. SavePMInheritData stores no
                    ' level, so data it wrote reads back with level 0.
                    If Buff(1) Mod 2 = 1 Then
                        Buff(1) -= 1
                        sData(curIDX).push(Buff(1) / 2, DOWRD(Buff(0), 1), False) '通过/2获得level的实际值，技能ID+256
                    Else
                        sData(curIDX).push(Buff(1) / 2, DOWRD(Buff(0), 0), False)
                    End If
                End If
                fs.Read(Buff, 0, Buff.Length)
            End While
            fs.Close()
            fs.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the inherit table at PM_Inherit_offset as consecutive blocks. Each block is a
    ''' marker word 20000 + index + 1 followed by the skill IDs, and one 65535 word ends the whole
    ''' table. Elements that are Nothing or have no = -1 get no block, so GetPMInheritData reads
    ''' them back as empty lists.
    ''' </summary>
    Public Function SavePMInheritData(ByRef sData() As CPMSkills, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ' With element 0 Nothing, the method returns True without touching any file.
        If sData(0) Is Nothing = True Then Return True
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData.
        If IO.File.Exists(dfile) = True Then
            Dim sData2 As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData2.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData2.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff() As Byte
            Dim index As Integer, j As Integer
            fs.Seek(Offset_Vector.PM_Inherit_offset(sROMType - 1), IO.SeekOrigin.Begin)
            fs2.Seek(Offset_Vector.PM_Inherit_offset(sROMType - 1), IO.SeekOrigin.Begin)
            ShowMessage(frmProc, "写入遗传技能数据", "")
            For index = 0 To sData.Length - 1
                ShowMessage(frmProc, "写入遗传技能数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                If sData(index) Is Nothing = True Or sData(index).no = -1 Then Continue For
                ' The marker plus no + 1 IDs, two bytes each; for example, no = 4 gives 12 bytes.
                ' fs reads the same count so it stays level with fs2.
                ReDim Buff(((sData(index).no + 2) * 2) - 1)
                fs.Read(Buff, 0, Buff.Length)
                With sData(index)
                    ' Element 24 gets marker 20025, which GetPMInheritData maps back to index 24.
                    DBYTE(20000 + index + 1, Buff(0), Buff(1))
                    For j = 1 To sData(index).no + 1
                        ' The upper byte gets only SkillID \ 256, with no level. IDs 256 to 511
                        ' therefore give an odd byte, and GetPMInheritData reads them back through
                        ' its odd-byte branch.
                        Buff(j * 2) = sData(index).SkillID(j - 1) Mod 256
                        Buff(j * 2 + 1) = Math.Floor(sData(index).SkillID(j - 1) / 256)
                    Next
                    ' No 65535 word is written here. A single one is written after the loop,
                    ' right behind the last block.
                    fs2.Write(Buff, 0, Buff.Length)
                End With
            Next
            ' The single terminator goes directly after the last written block, wherever that
            ' ends.
            Buff = New Byte(1) {}
            DBYTE(65535, Buff(0), Buff(1))
            fs2.Write(Buff, 0, Buff.Length)
            '读写成功，关闭流对象
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function

    ''''''''''''''''''''''''''
    '界面-技能设置
    ''''''''''''''''''''''''''
    Public Sub GetSkillData(ByVal index As Integer, ByRef uData As CSkillData)
        ' Reads one 16-byte Skill record (1-based index) into a new CSkillData; bytes 14 and 15
        ' are not mapped. Example: index 10 starts at Skill_Offset + 144.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim xData As New CSkillData
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(15) As Byte
            fs.Seek(Offset_Vector.Skill_Offset(sROMType - 1) + 16 * (index - 1), IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, Buff.Length)
            fs.Close()
            fs.Dispose()
            With xData
                .Affect = DOWRD(Buff(0), Buff(1))
                .sType = Buff(2)
                .Power = Buff(3)
                .sAttribute = Buff(4)
                .Hit = Buff(5)
                .PP = Buff(6)
                .HitPer = Buff(7)
                ' Affect and Target are the only 16-bit fields; SaveSkillData writes them back to
                ' the same byte pairs with DBYTE.
                .Target = DOWRD(Buff(8), Buff(9))
                .First = Buff(10)
                .Flag = Buff(11)
                .ContestAffect = Buff(12)
                .ContestType = Buff(13)
            End With
        Catch
        End Try
        uData = xData
    End Sub
    ''''''''''''''移动数据
    Public Function SaveSkillData(ByRef sData() As CSkillData, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        ' Writes sData(k) to Skill record k + 1. The full 16 bytes are read from File first, so
        ' bytes 14 and 15 keep File's values.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData.
        If IO.File.Exists(dfile) = True Then
            Dim sData2 As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData2.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData2.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff(15) As Byte
            Dim index As Integer
            ShowMessage(frmProc, "写入技能数据", "")
            For index = 0 To sData.Length - 1
                ShowMessage(frmProc, "写入技能数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                fs.Seek(Offset_Vector.Skill_Offset(sROMType - 1) + 16 * index, IO.SeekOrigin.Begin)
                fs.Read(Buff, 0, Buff.Length)
                If sData(index) Is Nothing = False Then
                    With sData(index)
                        DBYTE(.Affect, Buff(0), Buff(1))
                        Buff(2) = .sType
                        Buff(3) = .Power
                        Buff(4) = .sAttribute
                        Buff(5) = .Hit
                        Buff(6) = .PP
                        Buff(7) = .HitPer
                        DBYTE(.Target, Buff(8), Buff(9))
                        Buff(10) = .First
                        Buff(11) = .Flag
                        Buff(12) = .ContestAffect
                        Buff(13) = .ContestType
                        fs2.Seek(Offset_Vector.Skill_Offset(sROMType - 1) + 16 * index, IO.SeekOrigin.Begin)
                        fs2.Write(Buff, 0, Buff.Length)
                    End With
                End If
            Next
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    ''''''''''''''''''''''''''
    '界面-道具设置
    ''''''''''''''''''''''''''
    Public Sub GetItemData(ByVal index As Integer, ByRef iData As CItemData)
        ' Reads one 36-byte Item record (1-based index) and passes the raw bytes to
        ' CItemData.push, which alone decides how they map to fields.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim xData As New CItemData
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(35) As Byte
            fs.Seek(Offset_Vector.Item_Offset(sROMType - 1) + 36 * (index - 1), IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, Buff.Length)
            fs.Close()
            fs.Dispose()
            xData.push(Buff)
        Catch
        End Try
        iData = xData
    End Sub
    ''''''''''''''移动数据
    Public Function SaveItemData(ByRef iData() As CItemData, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        ' Unlike the other Save* methods, this one opens only SaveFile. No byte of File is read,
        ' and each 36-byte record written is the buffer as pop leaves it.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData.
        If IO.File.Exists(dfile) = True Then
            Dim sData As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs2 As FileStream = Nothing
        Try
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff(35) As Byte
            Dim index As Integer, i As Integer, j As Integer, t As Byte
            ShowMessage(frmProc, "写入道具数据", "")
            For index = 0 To iData.Length - 1
                ShowMessage(frmProc, "写入道具数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                If iData(index) Is Nothing = False Then
                    With iData(index)
                        ' pop fills Buff, and all 36 bytes are written at Item_Offset + 36 *
                        ' index; index 0 is record 1.
                        .pop(Buff) '排列段
                        fs2.Seek(Offset_Vector.Item_Offset(sROMType - 1) + 36 * index, IO.SeekOrigin.Begin) '指针
                        fs2.Write(Buff, 0, Buff.Length)
                    End With
                End If
            Next
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    ''''''''''''''''''''''''
    '界面-果实设置
    ''''''''''''''''''''''''
    Public Sub GetFriutData(ByVal index As Integer, ByRef fData As CFriutData)
        ' Reads one 12-byte Friut record (1-based index). Every byte maps to a field, with size
        ' taking bytes 0 and 1 as one 16-bit value.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim xData As New CFriutData
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim Buff(11) As Byte
            ' Example: index 5 starts at Friut_Offset + 48.
            fs.Seek(Offset_Vector.Friut_Offset(sROMType - 1) + 12 * (index - 1), IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, Buff.Length)
            fs.Close()
            fs.Dispose()
            With xData
                .size = DOWRD(Buff(0), Buff(1))
                .hard = Buff(2)
                .count = Buff(3)
                .time = Buff(4)
                .dry = Buff(5)
                .hot = Buff(6)
                .acerbity = Buff(7)
                .sweet = Buff(8)
                .bitter = Buff(9)
                .acid = Buff(10)
                .velvet = Buff(11)
            End With
        Catch
        End Try
        fData = xData
    End Sub
    ''''''''''''''移动数据
    Public Function SaveFriutData(ByRef fData() As CFriutData, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        ' Writes fData(k) to Friut record k + 1. All 12 bytes are overwritten, so the read from
        ' File only advances fs.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ShowMessage(frmProc, "校验文件", "校验准备中")
        ' Same copy-or-backup preparation as in SavePMData.
        If IO.File.Exists(dfile) = True Then
            Dim sData As New FileInfo(dfile), rData As New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        Dim fs As FileStream = Nothing, fs2 As FileStream = Nothing
        Try
            fs = New FileStream(rfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff(11) As Byte
            Dim index As Integer
            ShowMessage(frmProc, "写入果实数据", "")
            For index = 0 To fData.Length - 1
                ShowMessage(frmProc, "写入果实数据", "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                fs.Seek(Offset_Vector.Friut_Offset(sROMType - 1) + 12 * index, IO.SeekOrigin.Begin)
                fs.Read(Buff, 0, Buff.Length)
                If fData(index) Is Nothing = False Then
                    With fData(index)
                        DBYTE(.size, Buff(0), Buff(1))
                        Buff(2) = .hard
                        Buff(3) = .count
                        Buff(4) = .time
                        Buff(5) = .dry
                        Buff(6) = .hot
                        Buff(7) = .acerbity
                        Buff(8) = .sweet
                        Buff(9) = .bitter
                        Buff(10) = .acid
                        Buff(11) = .velvet
                        fs2.Seek(Offset_Vector.Friut_Offset(sROMType - 1) + 12 * index, IO.SeekOrigin.Begin)
                        fs2.Write(Buff, 0, Buff.Length)
                    End With
                End If
            Next
            fs.Close()
            fs.Dispose()
            fs2.Close()
            fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function
    ''''''''''''''
    '其它数据-神奇宝贝初期
    '其它数据-神奇宝贝初期图片
    ''''''''''''''
    Public Sub GetOtherData(ByVal index As Integer, ByRef oData As COtherData, ByVal type As Integer)
        ' Type 0 reads a 12-byte record from Other_IniPM_Offset and type 1 reads a 24-byte record
        ' from Other_IniPic_Offset. The index is 1-based, and the raw bytes go to COtherData.push.
        ' Any other type leaves offset and sLen at 0.
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Exit Sub
        Dim xData As New COtherData, offset As Integer = 0, sLen As Integer = 0
        Select Case type
            Case 0
                offset = Offset_Vector.Other_IniPM_Offset(sROMType - 1)
                sLen = 3 * 4
            Case 1
                offset = Offset_Vector.Other_IniPic_Offset(sROMType - 1)
                sLen = 2 * 4 * 3
        End Select
        Try
            Dim fs As New FileStream(rfile, FileMode.Open, FileAccess.Read, FileShare.Read)
            ' With sLen at 0 this is an empty array, and the read takes no bytes.
            Dim Buff(sLen - 1) As Byte
            ' Example: type 1 with index 3 reads 24 bytes at Other_IniPic_Offset + 48.
            fs.Seek(offset + sLen * (index - 1), IO.SeekOrigin.Begin)
            fs.Read(Buff, 0, sLen)
            fs.Close()
            fs.Dispose()
            With xData
                .push(Buff)
            End With
        Catch
        End Try
        oData = xData
    End Sub
    ''' <summary>
    ''' Writes the raw buff of oData(k) to record k + 1 of the table chosen by type, using the
    ''' offsets and lengths of GetOtherData. Only SaveFile is opened, and the first sLen bytes of
    ''' each element's buff are written unchanged.
    ''' </summary>
    Public Function SaveOtherData(ByRef oData() As COtherData, ByVal type As Integer, Optional ByVal frmProc As frmProcess = Nothing, Optional ByVal bJump As Boolean = False) As Boolean
        If IO.File.Exists(rfile) = False Or sROMType = 0 Then Return False
        ShowMessage(frmProc, "校验文件", "校验准备中")
        Dim sData As FileInfo, rData As FileInfo
        If IO.File.Exists(dfile) = True Then
            sData = New FileInfo(dfile)
            rData = New FileInfo(rfile)
            ShowMessage(frmProc, "校验文件", "校验源文件/目的文件中")
            IO.Directory.CreateDirectory(sData.DirectoryName)
            If Trim(rfile) = Trim(dfile) And bJump = False Then
                ShowMessage(frmProc, "生成文件", "生成备份文件")
                IO.File.Copy(rfile, rfile & "." & System.DateTime.Now.ToString.Replace(":", "-").Replace(" ", "-").Replace("/", "-").Replace("\", "-") & ".bak")
            Else
                If sData.Length <> rData.Length Then
                    ShowMessage(frmProc, "生成文件", "生成目的文件中")
                    IO.File.Delete(dfile)
                    IO.File.Copy(rfile, dfile)
                End If
            End If
        Else
            If IO.File.Exists(dfile) = False Then
                ShowMessage(frmProc, "生成文件", "生成目的文件中")
                IO.File.Copy(rfile, dfile)
            End If
        End If
        ' Worked out after the copy step, so SaveFile is still prepared even when the guard below
        ' skips the writes.
        Dim offset As Integer = 0, sLen As Integer = 0
        Select Case type
            Case 0
                offset = Offset_Vector.Other_IniPM_Offset(sROMType - 1)
                sLen = 3 * 4
            Case 1
                offset = Offset_Vector.Other_IniPic_Offset(sROMType - 1)
                sLen = 2 * 4 * 3
        End Select
        ' The English editions hold no such table (offset 0), so nothing is written for them.
        If offset = 0 And sLen > 0 Then Return True
        Dim fs2 As FileStream = Nothing
        Try
            fs2 = New FileStream(dfile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim Buff() As Byte
            Dim index As Integer, j As Integer, k As Integer
            ShowMessage(frmProc, "写入其它数据" & type.ToString, "")
            ' With an unknown type both values are 0, the guard above does not apply, and each
            ' iteration writes zero bytes at position 0.
            For index = 0 To oData.Length - 1
                ShowMessage(frmProc, "写入其它数据" & type.ToString, "写入 No." & (index + 1).ToString & " 中")
                Application.DoEvents()
                If oData(index) Is Nothing = False Then
                    With oData(index)
                        ' buff must hold at least sLen bytes; a shorter array makes Write throw,
                        ' which the Catch turns into False after the earlier records were written.
                        Buff = .buff
                        fs2.Seek(offset + sLen * index, IO.SeekOrigin.Begin)
                        fs2.Write(Buff, 0, sLen)
                    End With
                End If
            Next
            fs2.Close() : fs2.Dispose()
            ShowMessage(frmProc, "后期处理", "操作中")
            Return True
        Catch ex As Exception
            If fs2 IsNot Nothing Then fs2.Close()
            ShowMessage(frmProc, "错误处理", "信息 [" & ex.Message & "]")
            Return False
        End Try
    End Function

End Class
