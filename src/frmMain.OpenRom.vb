' Handles the main form's ROM open and save controls, plus three buttons that build .resx resource
' files. Picking a file in the open dialog writes its path into txtROMPath, and that box's
' TextChanged handler enables btnOpen only while the file exists and bOpen is False. btnOpen then
' builds a CROM from that path and sets bOpen from GetRomInfo, so bOpen is the state these
' handlers share. Each resource button copies every entry of an existing .resx into a new one,
' then appends entries read from an OLE DB database or a text file.
Imports System.IO
Imports ROMEditor.MainFunctions
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub ToCenter(ByVal frmTarget As Form)
        ' The colon keeps both assignments inside the single-line If, so a Nothing target is left
        ' untouched. Dividing with "/" gives a Double that is rounded back into Left and Top. For
        ' example, Left 100, Width 800 and a 300-wide target give 100 + 250 = 350.
        If Not frmTarget Is Nothing Then frmTarget.Left = Me.Left + (Me.Width - frmTarget.Width) / 2 : frmTarget.Top = Me.Top + (Me.Height - frmTarget.Height) / 2
    End Sub

    Private Sub btnOpenROM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenROM.Click
        With ofdOpen
            .Filter = "NDS文件|*.nds"
            .Title = "打开ROM"
            If .ShowDialog = DialogResult.OK Then
                txtROMPath.Text = .FileName
            End If
        End With
    End Sub

    Private Sub txtROMPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtROMPath.TextChanged
        ' The Else branch also clears bOpen. After a successful open, the next edit disables
        ' btnOpen and resets the flag, so a later edit to an existing path enables the button
        ' again.
        If File.Exists(txtROMPath.Text) And Not bOpen Then
            btnOpen.Enabled = True
        Else
            btnOpen.Enabled = False
            bOpen = False
        End If
    End Sub

    Private Sub btnSaveROM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveROM.Click
        With sfdSave
            .Filter = "NDS文件|*.nds"
            .Title = "存储ROM"
            If .ShowDialog = DialogResult.OK Then
                txtSavePath.Text = .FileName
            End If
        End With
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' Each click replaces rom with a new instance. The result depends only on GetRomInfo's
        ' return value.
        rom = New CROM(txtROMPath.Text)
        If rom.GetRomInfo() Then
            bOpen = True
            labROM.Text = "当前ROM类型：" & rom.ROMTypeDES
            ' bOpen only becomes True here, and the page reload happens only after the type label
            ' has been updated.
            ReloadCurrentPage()
        Else
            bOpen = False
            MsgBox("ROM打开失败！" & vbCrLf & "错误说明：不可识别的ROM", MsgBoxStyle.Critical, "打开错误！")
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Every existing entry is copied across before new keys are appended. Editor1.resx is
        ' therefore a superset of Editor.resx.
        Dim wr As Resources.ResXResourceWriter = New System.Resources.ResXResourceWriter("Editor1.resx")
        Dim rr As Resources.ResXResourceReader = New System.Resources.ResXResourceReader("Editor.resx")
        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=D:\源代码\VB.net\database.mdb")
        Dim rrx As IDictionaryEnumerator = rr.GetEnumerator()
        While rrx.MoveNext()
            wr.AddResource(rrx.Key, rrx.Value)
        End While
        rr.Close()
        ' Runs one query per ID from 1 to 464 inclusive. The connection is opened and closed on
        ' each pass.
        For i As Integer = 1 To 464
            Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand("Select * From [NewItem] Where ID=?", cn)
            command.Parameters.AddWithValue("@ID", i)
            cn.Open()
            Dim DR As OleDb.OleDbDataReader = command.ExecuteReader()
            ' Reads columns 2 and 3 by ordinal for the two names. An ID with no row still gets
            ' both keys, set to "???", so every ID in the range is present.
            If DR.Read Then wr.AddResource("Items_CName_" & i.ToString, DR.GetString(2)) : wr.AddResource("Items_EName_" & i.ToString, DR.GetString(3)) Else wr.AddResource("Items_CName_" & i.ToString, "???") : wr.AddResource("Items_EName_" & i.ToString, "???")
            command.Dispose()
            DR.Dispose()
            cn.Close()
        Next
        ' Nothing reaches the file until Generate runs, and Close follows it.
        wr.Generate()
        wr.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim wr As Resources.ResXResourceWriter = New System.Resources.ResXResourceWriter("Skill1.resx")
        Dim rr As Resources.ResXResourceReader = New System.Resources.ResXResourceReader("Skill.resx")
        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=D:\源代码\VB.net\ROMEditor\ROMEditor\bin\Debug\Affect.mdb")
        Dim rrx As IDictionaryEnumerator = rr.GetEnumerator()
        While rrx.MoveNext()
            wr.AddResource(rrx.Key, rrx.Value)
        End While
        rr.Close()
        ' Covers IDs 0 to 276, which is 277 keys from Affect_0 to Affect_276. Any missing row gets
        ' the fixed fallback text.
        For i As Integer = 0 To 276
            Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand("Select Affect From [Affects] Where ID=?", cn)
            command.Parameters.AddWithValue("@ID", i)
            cn.Open()
            Dim DR As OleDb.OleDbDataReader = command.ExecuteReader()
            If DR.Read Then wr.AddResource("Affect_" & i.ToString, DR.GetString(0)) Else wr.AddResource("Affect_" & i.ToString, "未使用")
            command.Dispose()
            DR.Dispose()
            cn.Close()
        Next
        wr.Generate()
        wr.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim wr As Resources.ResXResourceWriter = New System.Resources.ResXResourceWriter("Skill1.resx")
        Dim rr As Resources.ResXResourceReader = New System.Resources.ResXResourceReader("Skill.resx")
        Dim rrx As IDictionaryEnumerator = rr.GetEnumerator()
        While rrx.MoveNext()
            wr.AddResource(rrx.Key, rrx.Value)
        End While
        rr.Close()
        Dim i As Integer = 0
        ' Opens file number 1 for input. The Finally block closes it even if a line fails to
        ' parse.
        FileOpen(1, "xx.txt", OpenMode.Input)
        Try
            Dim x() As String
            Do While Not EOF(1)
                ' Splits each line on single spaces. Val turns x(0) into a number, so "12abc"
                ' becomes 12 and text with no leading digits becomes 0. A line with no space
                ' leaves x(1) out of range and throws, so Generate is never reached.
                x = Split(LineInput(1), " ")
                wr.AddResource("Type_" & Val(x(0)).ToString, Trim(x(1)))
                i += 1
            Loop
        Finally
            FileClose(1)
        End Try
        wr.Generate()
        wr.Close()
    End Sub

End Class
