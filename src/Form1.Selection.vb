Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim Item As String = ListBox1.SelectedItem
        ' Only media items carry "?" before the extension; headers and the "2b".."xb" separators
        ' select nothing.
        If InStr(Item, "?") = 0 Then Exit Sub
        Dim Mark As Integer = InStrRev(Item, "?")
        Exten = Mid(Item, Mark + 1)
        ' The name follows the 9-character sort prefix and is padded with 67 spaces before "?".
        NameOnly = Mid(Item, 10, Mark - 10 - 67)
        If Exten <> "" Then NameOnly = NameOnly & "." & Exten
        ' The list shows the extension in capitals, so the name is taken as it is on disk.
        For Each RomFile As String In Directory.GetFiles(RomPath)
            If UCase(Path.GetFileName(RomFile)) = UCase(NameOnly) Then NameOnly = Path.GetFileName(RomFile) : Exit For
        Next
        ListSelected = Item
        Cartridge = ""
        If IsDataPack(Exten) Then
            MediaType = "Data Pack.BMP"
        ElseIf Exten = "DSK" Or Exten = "DS2" Or Exten = "DS3" Or Exten = "DS4" Then
            ' Disks larger than 320K are the 3.5 inch kind.
            MediaType = "Floppy Disk.BMP"
            If FileLen(RomPath & NameOnly) > 320 * 1024 Then MediaType = "Floppy Small.BMP"
        ElseIf Exten = "ROM" Then
            MediaType = "Cartridge.BMP"
            Cartridge = NameOnly
        Else
            MediaType = "Unknown.BMP"
        End If
        If PictureBox7.Image IsNot Nothing Then PictureBox7.Image.Dispose()
        PictureBox7.Image = Image.FromFile(MyAppPath & "/Evteno Pics/" & MediaType)
        PictureBox7.Visible = True : PictureBox7.Enabled = True
        ' The item order of ComboBox1; an unknown extension selects nothing.
        ComboBox1.SelectedIndex = Array.IndexOf(New String() {"DSK", "DDP", "DS3", "DD3", "DS2", "DD2", "DS4", "DD4", "ROM"}, Exten)
        ComboBox1.Visible = True

        DisableLoadButtons()
        ' The load buttons' panel lies over Panel4 and Boot until the list is rebuilt.
        Panel7.Visible = True
        Panel7.BringToFront()
        Dim DataButtons() As Button = {Button11, Button12, Button13, Button14}
        Dim DataDrives() As String = {DDP1, DDP2, DDP3, DDP4}
        Dim DiskButtons() As Button = {Button18, Button17, Button16, Button15}
        Dim DiskDrives() As String = {LDrive1, LDrive2, LDrive3, LDrive4}
        For Drive As Integer = 0 To 3
            DataButtons(Drive).Visible = Drive < NumericUpDown1.Value
            DiskButtons(Drive).Visible = Drive < NumericUpDown2.Value
            If MediaType = "Data Pack.BMP" And DataDrives(Drive) = "" Then EnableLoadButton(DataButtons(Drive))
            If MediaType.StartsWith("Floppy") And DiskDrives(Drive) = "" Then EnableLoadButton(DiskButtons(Drive))
        Next
        Label45.Visible = True : Label46.Visible = True : Button23.Visible = True
        If MediaType = "Cartridge.BMP" Then EnableLoadButton(Button23)
        Button60.Enabled = True : Button61.Enabled = True : Button63.Enabled = True
        DisplayDeleted = 0
        DisplayInfo()
    End Sub

    Sub EnableLoadButton(ByVal LoadButton As Button)
        LoadButton.Enabled = True
        LoadButton.BackColor = Color.Green
    End Sub

    Sub DisableLoadButtons()
        Panel7.Visible = False
        For Each LoadButton As Button In New Button() {Button11, Button12, Button13, Button14, Button15, Button16, Button17, Button18, Button23}
            LoadButton.Enabled = False
            LoadButton.BackColor = Color.DimGray
        Next
    End Sub

    ''' <summary>
    ''' The media menu entries act on the selected media, which a rebuilt list no longer has.
    ''' </summary>
    Sub DisableUnknownButtons()
        Button60.Enabled = False : Button61.Enabled = False : Button63.Enabled = False
    End Sub

    Sub MenuOff()
        Panel30.Visible = False
        DisableUnknownButtons()
    End Sub

    Sub DisplayInfo()
        DisplayDescription()
        ScreenShot = NameOnly & ".B00"
        If File.Exists(RomPath & ScreenShot) Then
            NewScreenshot()
        Else
            ' The picture it replaces is released, as the screenshot viewer does.
            Dim Replaced As Image = PictureBox6.Image
            PictureBox6.Image = Image.FromFile(MyAppPath & "/Evteno Pics/Evteno-Logo.bmp")
            If Replaced IsNot Nothing Then Replaced.Dispose()
        End If
        ' The screenshots CopyShot filed for this media, NAME-NNN.png, for the PictureBox6 viewer.
        scount = 0 : CurrentScreenShot = 0
        For Each Shot As String In Directory.GetFiles(MyAppPath & "\Screenshots", NameOnly & "-*.png")
            If scount > UBound(ScreenShotArray) Then Exit For
            ScreenShotArray(scount) = Shot
            scount += 1
        Next
        Label47.Text = "0 / " & scount
        TextBox3.Text = FileLen(RomPath & NameOnly) \ 1024 & "K"
        ReadFat()
    End Sub

    ''' <summary>
    ''' Disk images hold 512-byte sectors interleaved within each 4096-byte group: sectors 1 and
    ''' 5 and sectors 3 and 7 trade places. The swap is its own inverse, so it both removes and
    ''' puts back the interleave. A short group at the end is left as it is.
    ''' </summary>
    Shared Function SwapSectors(ByVal Source() As Byte) As Byte()
        Dim Swapped() As Byte = Source.Clone()
        For Group As Integer = 0 To Source.Length - 4096 Step 4096
            Array.Copy(Source, Group + 512, Swapped, Group + 2560, 512)
            Array.Copy(Source, Group + 2560, Swapped, Group + 512, 512)
            Array.Copy(Source, Group + 1536, Swapped, Group + 3584, 512)
            Array.Copy(Source, Group + 3584, Swapped, Group + 1536, 512)
        Next
        Return Swapped
    End Function

    Shared Function IsDataPack(ByVal Extension As String) As Boolean
        Return Extension = "DDP" Or Extension = "DD2" Or Extension = "DD3" Or Extension = "DD4"
    End Function

    ''' <summary>
    ''' Reads the selected image into MediaBytes and lists its EOS directory in ListBox2. The directory
    ''' starts at block 1 with 26-byte entries: the name (12 bytes, ended by 3), the attribute at
    ''' +12, the start block at +13 (4 bytes, low first), blocks allocated at +17, blocks used at
    ''' +19 and bytes in the last block at +21 (2 bytes each). The first entry names the volume,
    ''' and BLOCKS LEFT ends the list.
    ''' </summary>
    Sub ReadFat()
        ListBox2.Items.Clear()
        BlocksUsed = 0 : BlocksLeft = 0 : BlocksLeftLocation = 0 : BasicStart = 0
        MediaBytes = My.Computer.FileSystem.ReadAllBytes(RomPath & NameOnly)
        If Not IsDataPack(Exten) Then MediaBytes = SwapSectors(MediaBytes)
        If Exten = "DS3" Or Exten = "DS4" Or Exten = "DD3" Or Exten = "DD4" Then
            ListBox2.Items.Add("CP/M File System")
            Exit Sub
        End If
        ' The same signature the converter tests: DIRECTORY in the third entry.
        If MediaBytes.Length < 2048 OrElse System.Text.Encoding.ASCII.GetString(MediaBytes, 1076, 10) <> "DIRECTORY" & Chr(3) Then
            ListBox2.Items.Add("     No File")
            Exit Sub
        End If
        Dim DirectoryEnd As Integer = Math.Min(1024 + MediaBytes(1095) * 1024, MediaBytes.Length) - 26
        For Entry As Integer = 1024 To DirectoryEnd Step 26
            Dim EntryName As String = ""
            For Letter As Integer = Entry To Entry + 11
                If MediaBytes(Letter) = 3 Then Exit For
                EntryName = EntryName & Chr(MediaBytes(Letter))
            Next
            Dim StartAt As Integer = BitConverter.ToInt32(MediaBytes, Entry + 13)
            Dim Allocated As Integer = BitConverter.ToUInt16(MediaBytes, Entry + 17)
            Dim Used As Integer = BitConverter.ToUInt16(MediaBytes, Entry + 19)
            Dim LastBytes As Integer = BitConverter.ToUInt16(MediaBytes, Entry + 21)
            If Entry = 1024 Then
                ListBox2.Items.Add("    Volume: " & EntryName)
            ElseIf EntryName = "BLOCKS LEFT" Then
                BlocksLeft = Allocated
                BlocksLeftLocation = Entry + 17
                Exit For
            ElseIf EntryName <> "DIRECTORY" Then
                ' Attribute bit 2 marks a deleted file.
                Dim Deleted As Boolean = (MediaBytes(Entry + 12) And 4) <> 0
                ' BOOT holds block 0, which the converter counts apart from the files.
                If Not Deleted And EntryName <> "BOOT" Then BlocksUsed += Allocated
                If Not Deleted And BasicStart = 0 And EntryName.StartsWith("SMARTBASIC") Then BasicStart = StartAt
                ' ExportFile reads the blocks used in columns 5-6, the start block in 21-23 and the
                ' bytes in the last block in 33-36.
                If Not Deleted Or DisplayDeleted = 1 Then ListBox2.Items.Add("   " & IIf(Deleted, "*", " ") & Format(Used, "00") & " " & EntryName.PadRight(12) & " " & Format(StartAt, "000") & Space(9) & Format(LastBytes, "0000"))
            End If
        Next
        If DisplayDeleted = 0 Then ListBox2.Items.Add("(Click to display deleted)")
    End Sub

    Private Sub ListBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyDown
        If e.KeyCode <> Keys.Delete Or InStr(ListBox1.SelectedItem, "?") = 0 Then Exit Sub
        Panel11.Visible = True
        Panel12.Visible = True
        Label25.Visible = True
        Button27.Visible = True
        Button28.Visible = True
        ListBox1.Enabled = False
    End Sub

End Class
