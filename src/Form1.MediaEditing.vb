' Stages drive images into a Temp folder, shows a loaded image as 1024-byte pages of decimal bytes
' with an ASCII column, lets single bytes be edited and saved back, exports listed files, and
' renames an image to change its media type. Selecting a ListBox2 entry reads the image into
' MediaBytes and StoredBytes. Except for DDP, DD2, DD3 and DD4 images, it then swaps sectors
' within each 4096-byte group so that MediaBytes is in linear order. ReadDiskContents and GetASCII
' draw the view from the shared counters DrawByte, RowByte and StartBlock, which the paging
' handlers reset before BinaryShow and the redraw. Clicks set ClickX, ClickY and BlockByte, and
' edits go into MediaBytes and turn Button10 red until Button10 reverses the sector swap into
' StoredBytes and writes the file.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Public Sub LoadLDRIVE4()
        FileSource = RomPath & LDrive4
        ' The Temp name keeps the last three characters of the stored name, so "GAME.DDP" is
        ' copied to Temp\LDRIVE4.DDP. File.Copy without an overwrite flag throws if that Temp file
        ' already exists.
        FileDest = MyAppPath & "\Temp\" & "LDRIVE4." & Mid(LDrive4, Len(LDrive4) - 2, 3)
        System.IO.File.Copy(FileSource, FileDest)
        ' Each drive gets its own three slots in SavedHeaders (10, 13, 16, 19, 22), so the saved header
        ' bytes never overlap.
        HeaderSlot = 10
        ' WPcheck works on FileDest and HeaderSlot, so both must be set before the call.
        WPcheck()
    End Sub

    ''' <summary>
    ''' Same steps as LoadLDRIVE4 for the image named in DDP1. LoadDDP2 to LoadDDP4 differ only in
    ''' the name and the header slot.
    ''' </summary>
    Public Sub LoadDDP1()
        FileSource = RomPath & DDP1
        FileDest = MyAppPath & "\Temp\" & "DDP1." & Mid(DDP1, Len(DDP1) - 2, 3)
        System.IO.File.Copy(FileSource, FileDest)
        HeaderSlot = 13
        WPcheck()
    End Sub

    Public Sub LoadDDP2()
        FileSource = RomPath & DDP2
        FileDest = MyAppPath & "\Temp\" & "DDP2." & Mid(DDP2, Len(DDP2) - 2, 3)
        System.IO.File.Copy(FileSource, FileDest)
        HeaderSlot = 16
        WPcheck()
    End Sub

    Public Sub LoadDDP3()
        FileSource = RomPath & DDP3
        FileDest = MyAppPath & "\Temp\" & "DDP3." & Mid(DDP3, Len(DDP3) - 2, 3)
        System.IO.File.Copy(FileSource, FileDest)
        HeaderSlot = 19
        WPcheck()
    End Sub

    Public Sub LoadDDP4()
        FileSource = RomPath & DDP4
        FileDest = MyAppPath & "\Temp\" & "DDP4." & Mid(DDP4, Len(DDP4) - 2, 3)
        System.IO.File.Copy(FileSource, FileDest)
        HeaderSlot = 22
        WPcheck()
    End Sub

    ''' <summary>
    ''' With write protection on, the first three bytes of the temp copy are saved to SavedHeaders and
    ''' replaced with fixed values. WPcheckBack must run with the same FileDest and HeaderSlot to put
    ''' them back.
    ''' </summary>
    Public Sub WPcheck()
        If CheckBox30.Checked = False Then Exit Sub
        ' The whole temp file is read. A file shorter than three bytes makes the indexing below
        ' throw, and nothing here handles that.
        StagedBytes = My.Computer.FileSystem.ReadAllBytes(FileDest)
        SavedHeaders(HeaderSlot) = StagedBytes(0)
        SavedHeaders(HeaderSlot + 1) = StagedBytes(1)
        SavedHeaders(HeaderSlot + 2) = StagedBytes(2)
        StagedBytes(0) = 195
        StagedBytes(1) = 231
        StagedBytes(2) = 252
        ' Passing 0 for the append flag means False, so the file is overwritten with the changed
        ' bytes.
        My.Computer.FileSystem.WriteAllBytes(FileDest, StagedBytes, 0)
    End Sub

    Public Sub WPcheckBack()
        ' The checkbox is read again here, so the saved header is restored only if the box is
        ' still checked at this call.
        If CheckBox30.Checked = False Then Exit Sub
        StagedBytes = My.Computer.FileSystem.ReadAllBytes(FileDest)
        StagedBytes(0) = SavedHeaders(HeaderSlot)
        StagedBytes(1) = SavedHeaders(HeaderSlot + 1)
        StagedBytes(2) = SavedHeaders(HeaderSlot + 2)
        My.Computer.FileSystem.WriteAllBytes(FileDest, StagedBytes, 0)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any failure while saving the notes hides the button, shows the message and clears the
        ' notes text.
        On Error GoTo CantSave
        RichTextBox2.SaveFile(MyAppPath & "\desc\" & NameOnly & ".rtf")
        Button1.Visible = False
        Exit Sub
CantSave:
        Button1.Visible = False
        MsgBox("Cannot Save - No Disk or DDP has been selected")
        RichTextBox2.Text = ""
    End Sub

    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox2.KeyPress
        ' Any keystroke in the notes reveals the Save button, and a save attempt hides it again.
        Button1.Visible = True
    End Sub

    Public Sub ReadDiskContents()
        Dim ByteText As String

        ' On the last page, reading MediaBytes past the end of the image raises an error, which
        ' ends drawing and still shows TextBox16.
        On Error GoTo MakeVisible
        Do
            Block = DrawByte
            ' A page holds 1024 bytes in rows of 22, so 46 full rows (1012 bytes) are followed by
            ' a 47th row of 12.
            If DrawByte > StartBlock + 1024 - 1 Then Exit Do
            ' The row's starting offset is zero-padded to 7 characters, so 1024 shows as
            ' "0001024".
            Do Until Len(Block) >= 7
                Block = "0" & Block
            Loop
            RichTextBox3.AppendText("         " & Block & "   ")
            Do
                ByteText = MediaBytes(DrawByte)
                ' Each byte is padded to three digits, so 5 becomes "005" and every cell is four
                ' characters wide with its trailing space.
                Do Until Len(ByteText) >= 3
                    ByteText = "0" & ByteText
                Loop
                ' Past the page end, four spaces stand in for a cell so the ASCII column of the
                ' short last row stays aligned.
                If DrawByte > StartBlock + 1024 - 1 Then
                    RichTextBox3.AppendText("    ")
                Else
                    RichTextBox3.AppendText(ByteText & " ")

                End If
                ' RowByte counts 0 to 21 within the row, so 21 marks the 22nd byte.
                If RowByte = 21 Then
                    RowByte = 0
                    ' GetASCII treats DrawByte as the row's last byte, so it must run before
                    ' DrawByte is advanced.
                    GetASCII()
                    RichTextBox3.AppendText(vbLf)
                    DrawByte += 1
                    Exit Do
                End If
                DrawByte += 1
                RowByte += 1
            Loop
        Loop
MakeVisible:
        TextBox16.Visible = True
    End Sub

    ''' <summary>
    ''' Appends the 22 characters for the row ending at DrawByte, with any byte outside 32 to 126
    ''' shown as character 45.
    ''' </summary>
    Public Sub GetASCII()
        RichTextBox3.Text = RichTextBox3.Text & "  "
        ' RowByte is reused as the index here and set back to 0 at the end, so ReadDiskContents
        ' restarts its column count. On the short last row the early exit leaves RowByte nonzero,
        ' and the paging handlers reset it.
        RowByte = DrawByte - 21
        Do
            If RowByte > StartBlock + 1024 - 1 Then Exit Sub
            FixAscii = MediaBytes(RowByte)
            If FixAscii < 32 Or FixAscii > 126 Then FixAscii = 45
            RichTextBox3.AppendText(Chr(FixAscii))
            If RowByte >= DrawByte Then Exit Do
            RowByte += 1
        Loop
        RowByte = 0
    End Sub

    Private Sub BinaryShow()
        ' The whole text is replaced by the header row, so this must run before ReadDiskContents
        ' appends a page.
        RichTextBox3.Text = "         Byte      Data (Decimal) ________________________________________________________________________   ASCII ________________" & vbLf
        RichTextBox3.Visible = True
        RichTextBox3.Refresh()
        Button7.Visible = True
        Button9.Visible = True
        Button8.Visible = True
        Button10.Visible = True
        Button30.Visible = True
        Button31.Visible = True
        Button32.Visible = True
        Button54.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        TextBox21.Visible = True
        Label32.Visible = True
        Label21.Visible = True
        TextBox2.Text = Nothing
        TextBox21.Text = Nothing
        TextBox16.Text = Nothing
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Hides every editor control that BinaryShow reveals, plus the panel and the edit box.
        Panel3.Visible = False
        RichTextBox3.Visible = False
        Button7.Visible = False
        Button9.Visible = False
        Button8.Visible = False
        Button10.Visible = False
        Button30.Visible = False
        Button31.Visible = False
        Button32.Visible = False
        TextBox16.Visible = False
        TextBox2.Visible = False
        TextBox2.Left = 0
        Button54.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        TextBox21.Visible = False
        Label32.Visible = False
        Label21.Visible = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox2.Left = 0
        TextBox2.Top = 0
        RowByte = 0
        BinCount = 0
        ' Example: with EditLength 2048 and StartBlock 1024, the step to 2048 exceeds 2047, so
        ' StartBlock goes back to 1024 and nothing is redrawn.
        StartBlock += 1024
        If StartBlock > EditLength - 1 Then
            MsgBox("You are at the end already!")
            StartBlock = StartBlock - 1024
            Exit Sub
        End If
        DrawByte = StartBlock
        BinaryShow()
        UpdateBlock()
        ReadDiskContents()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox2.Left = 0
        TextBox2.Top = 0
        RowByte = 0
        BinCount = 0
        StartBlock -= 1024
        ' Stepping back from page 0 clamps StartBlock to 0 and returns without redrawing.
        If StartBlock < 0 Then StartBlock = 0 : Exit Sub
        DrawByte = StartBlock
        BinaryShow()
        UpdateBlock()
        ReadDiskContents()
    End Sub

    Public Sub UpdateBlock()
        ' Paging here moves StartBlock only in steps of 1024 from 0, so StartBlock 3072 gives page
        ' 3 and OffsetInBlock is 0. In that case the two combined-label forms below do not apply.
        crblock = (StartBlock / 1024)
        If crblock < 0 Then crblock = 0
        Dim OffsetInBlock As Integer
        OffsetInBlock = StartBlock - crblock * 1024
        Label32.Text = crblock
        ' A page start beyond the image shows the previous page number instead.
        If crblock * 1024 > EditLength - 1 Then
            Label32.Text = crblock - 1
            Exit Sub
        End If
        If OffsetInBlock < 0 Then Label32.Text = crblock - 1 & "+" & crblock & "  " & "(" & crblock & " starts at " & crblock * 1024 & ")"
        If OffsetInBlock > 0 And (crblock + 1) * 1024 < StartBlock Then Label32.Text = crblock & "+" & crblock + 1 & "  " & "(" & crblock + 1 & " starts at " & (crblock + 1) * 1024 & ")"
    End Sub

    Private Sub RichTextBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox3.Click
        ' The pending byte in TextBox2 is committed with the old ClickX and ClickY before they are
        ' replaced by the new click.
        If TextBox2.Text <> Nothing And Val(TextBox2.Text) < 256 Then ApplyLastEdit()
        CursorX = (Cursor.Position.X - Left) - 139
        CursorY = (Cursor.Position.Y - Top) - 65
        ' Cells are 28 pixels wide (one "000 " cell) and rows 14 pixels high. For example, CursorX
        ' 70 and CursorY 30 give column 2, row 2.
        ClickX = Int(CursorX / 28)
        ClickY = Int(CursorY / 14)
        ' Clicks inside this rectangle, over the ASCII column, do not open a byte cell.
        If CursorX > 629 And CursorX < 780 And CursorY > 19 And CursorY < 667 Then Exit Sub
        CalcPosition()

    End Sub

    Public Sub AsciiEdit()
        Dim AsciiCol As Integer = Int(CursorX / 7)
        Dim AsciiRow As Integer = Int(CursorY / 14)
        BlockByte = AsciiCol + StartBlock + ((AsciiRow - 1) * 22) - 90
        Block = MediaBytes(BlockByte)
        ' TextBox1 is placed over the character and its one character is selected, so typing
        ' replaces it.
        TextBox1.Text = Chr(Block)
        TextBox1.Left = ((AsciiCol * 7)) + 134
        TextBox1.Top = (AsciiRow * 14) + 35
        TextBox1.Focus()
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 1

    End Sub
    Public Sub CalcPosition()

        ' Row 0 is the header, so valid cells are columns 0 to 21 in rows 1 to 47, and row 47 only
        ' has columns 0 to 11 (1024 = 46 × 22 + 12).
        If ClickX < 0 Or ClickX > 21 Then Exit Sub
        If ClickY < 1 Or ClickY > 47 Then Exit Sub
        If ClickY = 47 And ClickX > 11 Then Exit Sub
        ' Example: ClickX 3, ClickY 1 and StartBlock 1024 give BlockByte 1027.
        BlockByte = ClickX + StartBlock + ((ClickY - 1) * 22)
        Block = MediaBytes(BlockByte)
        Do Until Len(Block) >= 3
            Block = "0" & Block
        Loop
        TextBox2.Text = Block
        TextBox2.Left = ((ClickX * 28)) + 134
        TextBox2.Top = (ClickY * 14) + 35
        TextBox2.Focus()
        TextBox2.SelectionStart = 0
        ' The whole padded value is selected so the typed number replaces it.
        TextBox2.SelectionLength = 4

    End Sub
    Public Sub ApplyLastAsciiEdit()
        ' Asc reads the first character of TextBox1, and an empty box makes Asc throw. The
        ' displayed page text is not redrawn here.
        If MediaBytes(BlockByte) <> Asc(TextBox1.Text) Then
            Button10.BackColor = Color.Red
        End If
        MediaBytes(BlockByte) = (Asc(TextBox1.Text))
    End Sub
    Public Sub ApplyLastEdit()
        ' The same bounds as CalcPosition are checked again because ClickX and ClickY may come
        ' from an earlier click.
        If ClickX < 0 Or ClickX > 21 Then Exit Sub
        If ClickY < 1 Or ClickY > 47 Then Exit Sub
        If ClickY = 47 And ClickX > 11 Then Exit Sub
        If Val(TextBox2.Text) > 255 Then Exit Sub
        If MediaBytes(BlockByte) <> Val(TextBox2.Text) Then
            ' Red on Button10 marks MediaBytes as changed but not yet written.
            Button10.BackColor = Color.Red
        End If
        MediaBytes(BlockByte) = Val(TextBox2.Text)
        ' Each display row is 132 characters: 19 for the offset and its spacing, 22 cells of 4, 2
        ' spaces, 22 ASCII characters and a line feed. Cell ClickX therefore starts 4 × ClickX
        ' past the first cell.
        RichTextBox3.SelectionStart = ClickX * 4 + 151 + ((ClickY - 1) * 132)
        RichTextBox3.SelectionLength = 3
        FixAscii = MediaBytes(BlockByte)
        Do Until Len(FixAscii) >= 3
            FixAscii = "0" & FixAscii
        Loop
        RichTextBox3.SelectedText = FixAscii
        ' The ASCII character sits 90 characters after cell 0 (88 for the cells plus 2 spaces),
        ' and one character further for each column.
        RichTextBox3.SelectionStart = ClickX + 151 + ((ClickY - 1) * 132) + 90
        RichTextBox3.SelectionLength = 1
        ' The padded text converts back to a number, so "007" becomes 7 and is drawn as character
        ' 45.
        BlockAscii = FixAscii
        If BlockAscii < 32 Or BlockAscii > 126 Then BlockAscii = 45
        RichTextBox3.SelectedText = Chr(BlockAscii)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim GroupStart As Integer = 0

        On Error GoTo EndHere

        ' These media types are kept in linear order, so MediaBytes is written unchanged.
        If Exten = "DDP" Or Exten = "DD2" Or Exten = "DD3" Or Exten = "DD4" Then
            My.Computer.FileSystem.WriteAllBytes(RomPath & NameOnly, MediaBytes, 0)
            GoTo SaveDone
        End If

start2:

        ' Within each 4096-byte group, 512-byte sectors 1 and 5 and sectors 3 and 7 trade places
        ' while 0, 2, 4 and 6 stay. Because the swap is its own inverse, this restores the order
        ' that selection undid. Bytes no completed copy reaches keep whatever StoredBytes already
        ' held.
        Array.Copy(MediaBytes, GroupStart, StoredBytes, GroupStart, 512)
        Array.Copy(MediaBytes, GroupStart + 512, StoredBytes, GroupStart + 2560, 512)
        Array.Copy(MediaBytes, GroupStart + 1024, StoredBytes, GroupStart + 1024, 512)
        Array.Copy(MediaBytes, GroupStart + 1536, StoredBytes, GroupStart + 3584, 512)
        Array.Copy(MediaBytes, GroupStart + 2048, StoredBytes, GroupStart + 2048, 512)
        Array.Copy(MediaBytes, GroupStart + 2560, StoredBytes, GroupStart + 512, 512)
        Array.Copy(MediaBytes, GroupStart + 3072, StoredBytes, GroupStart + 3072, 512)
        Array.Copy(MediaBytes, GroupStart + 3584, StoredBytes, GroupStart + 1536, 512)
        ' 384 * 4096 = 1,572,864. On a smaller image an Array.Copy runs past the end first, and
        ' the error handler jumps to EndHere, which still writes StoredBytes.
        If GroupStart >= (384 * 4096) Then GoTo EndHere
        GroupStart += 4096
        GoTo start2

EndHere:

        My.Computer.FileSystem.WriteAllBytes(RomPath & NameOnly, StoredBytes, 0)
SaveDone:
        ' Gray clears the unsaved-changes mark set by the edit methods.
        Button10.BackColor = Color.Gray
    End Sub

    Public Sub ExportFile()
        On Error GoTo SelectOther
        ' Fields are cut from fixed columns of the list entry. For example, 12 at column 21, 3 at
        ' column 5 and 500 at column 33 write 2 × 1024 + 500 = 2548 bytes starting at byte 12288.
        Dim BlockOffset As Integer = Val(Mid(ListBox2.SelectedItem, 21, 3))
        Dim BlockNumber As Integer, BlockLength As String
        BlockNumber = Val(Mid(ListBox2.SelectedItem, 5, 2))
        BlockLength = Val(Mid(ListBox2.SelectedItem, 33, 4))
        Dim F As New FileStream("Virtual Evteno.wri", FileMode.Create)
        F.Write(MediaBytes, BlockOffset * 1024, (BlockNumber - 1) * 1024 + BlockLength)
        F.Close()
        ' The exported file is written to the current directory and opened with whatever program
        ' the shell associates with its extension.
        System.Diagnostics.Process.Start("Virtual Evteno.wri")
        Exit Sub
SelectOther:
        ' Any parse or write error clears the selection without exporting anything. The export
        ' file is closed if it was opened.
        If F IsNot Nothing Then F.Close()
        ListBox2.ClearSelected()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Dim GroupStart As Integer = 0
        EditLength = 0

        ' An entry with nothing at its second character is deselected and ignored.
        If Mid(ListBox2.SelectedItem, 2, 1) = Nothing Then ListBox2.ClearSelected() : Exit Sub

        System.Threading.Thread.Sleep(500)
        ' Every selection rereads the image from disk, so edits in MediaBytes that were never
        ' saved are discarded.
        MediaBytes = My.Computer.FileSystem.ReadAllBytes(RomPath & NameOnly)
        StoredBytes = My.Computer.FileSystem.ReadAllBytes(RomPath & NameOnly)
        ' EditLength is the file size and bounds forward paging.
        EditLength = FileLen(RomPath & NameOnly)
        On Error GoTo EndHere1


        If Exten = "DDP" Or Exten = "DD2" Or Exten = "DD3" Or Exten = "DD4" Then GoTo EndHere1

start:

        ' Undoes the disk sector interleave: StoredBytes is a second, independent read of the file, so
        ' it serves as the source here and later as the save buffer.
        Array.Copy(StoredBytes, GroupStart, MediaBytes, GroupStart, 512)
        Array.Copy(StoredBytes, GroupStart + 2560, MediaBytes, GroupStart + 512, 512)
        Array.Copy(StoredBytes, GroupStart + 1024, MediaBytes, GroupStart + 1024, 512)
        Array.Copy(StoredBytes, GroupStart + 3584, MediaBytes, GroupStart + 1536, 512)
        Array.Copy(StoredBytes, GroupStart + 2048, MediaBytes, GroupStart + 2048, 512)
        Array.Copy(StoredBytes, GroupStart + 512, MediaBytes, GroupStart + 2560, 512)
        Array.Copy(StoredBytes, GroupStart + 3072, MediaBytes, GroupStart + 3072, 512)
        Array.Copy(StoredBytes, GroupStart + 1536, MediaBytes, GroupStart + 3584, 512)
        ' The group at 384 × 4096 is processed before the loop stops, 385 groups in all, unless a
        ' copy fails first on a smaller image.
        If GroupStart >= (384 * 4096) Then GoTo EndHere1
        GroupStart += 4096
        GoTo start

EndHere1:
        ' The special entry turns on display of deleted entries and rebuilds the listing through
        ' ReadFat instead of opening the view.
        If ListBox2.SelectedItem = "(Click to display deleted)" Then DisplayDeleted = 1 : ReadFat() : Exit Sub

        ' Entries other than the volume, no-file and CP/M header lines are treated as files and
        ' exported. The header lines open the byte view at offset 0.
        If Mid(ListBox2.SelectedItem, 1, 12) <> "    Volume: " And Mid(ListBox2.SelectedItem, 1, 12) <> "     No File" And Mid(ListBox2.SelectedItem, 1, 12) <> "CP/M File Sy" Then ExportFile() : Exit Sub


        DrawByte = 0
        RowByte = 0
        BinCount = 0
        StartBlock = 0
        TextBox2.Visible = True
        BinaryShow()
        Panel3.Visible = True
        ReadDiskContents()

    End Sub

    Public Sub EOSedit()

    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        ' Each description maps to one extension, and ChangeMediaType runs only when that
        ' extension differs from the current Exten. MediaChangeType is set first because
        ' ChangeMediaType reads it.
        If ComboBox1.SelectedItem = "Bootable: Disk - EOS" And Exten <> "DSK" Then MediaChangeType = "DSK" : ChangeMediaType()
        If ComboBox1.SelectedItem = "No Boot : Disk - EOS" And Exten <> "DS2" Then MediaChangeType = "DS2" : ChangeMediaType()
        If ComboBox1.SelectedItem = "Bootable: Disk - CP/M" And Exten <> "DS3" Then MediaChangeType = "DS3" : ChangeMediaType()
        If ComboBox1.SelectedItem = "No Boot : Disk - CP/M" And Exten <> "DS4" Then MediaChangeType = "DS4" : ChangeMediaType()
        If ComboBox1.SelectedItem = "Bootable: DDP- EOS" And Exten <> "DDP" Then MediaChangeType = "DDP" : ChangeMediaType()
        If ComboBox1.SelectedItem = "No Boot : DDP- EOS" And Exten <> "DD2" Then MediaChangeType = "DD2" : ChangeMediaType()
        If ComboBox1.SelectedItem = "Bootable: DDP- CP/M" And Exten <> "DD3" Then MediaChangeType = "DD3" : ChangeMediaType()
        If ComboBox1.SelectedItem = "No Boot : DDP- CP/M" And Exten <> "DD4" Then MediaChangeType = "DD4" : ChangeMediaType()
        If ComboBox1.SelectedItem = "Colecovision Cartridge" And Exten <> "ROM" Then MediaChangeType = "ROM" : ChangeMediaType()
    End Sub

    Public Sub ChangeMediaType()

        ' The new type replaces the extension; for example, "GAME.DSK" becomes "GAME.DDP".
        If File.Exists(RomPath & Path.GetFileNameWithoutExtension(NameOnly) & "." & MediaChangeType) Then MessageBox.Show("Media Type Already Exists With That name!") : Exit Sub
        Oldname = RomPath & NameOnly
        Newname = Path.GetFileNameWithoutExtension(NameOnly) & "." & MediaChangeType
        My.Computer.FileSystem.RenameFile(Oldname, Newname)

        Oldname = MyAppPath & "\desc\" & NameOnly & ".rtf"
        ' RenameFile takes a bare name, so the notes stay in desc as "GAME.DDP.rtf".
        Newname = Newname & ".rtf"
        If File.Exists(MyAppPath & "\desc\" & Newname) Then MessageBox.Show("Can't rename notes - One Exists Already.") : GoTo MoveScreenshot
        If File.Exists(Oldname) Then My.Computer.FileSystem.RenameFile(Oldname, Newname)

MoveScreenshot:
        ' The full name is kept, so the screenshot is looked for as "GAME.DSK.B00".
        Oldname = RomPath & Mid(NameOnly, 1, Len(NameOnly)) & ".B00"
        ' Builds on the notes name: the trailing ".rtf" is cut off, leaving "GAME.DDP.B00". This
        ' step runs even if the notes were not renamed.
        Newname = Mid(Newname, 1, Len(Newname) - 4) & ".B00"
        If File.Exists(RomPath & Newname) Then MessageBox.Show("Can't Move Screenshot - One Exists Already.") : GoTo JustReload
        If File.Exists(Oldname) Then My.Computer.FileSystem.RenameFile(Oldname, Newname)

JustReload:
        ' Unless CheckBox6 is checked, the picture, notes and file listing are reset before
        ' reloading.
        If CheckBox6.Checked = False Then
            PictureBox6.Image = Image.FromFile(MyAppPath & "/Evteno Pics/Evteno-Logo.bmp")
            RichTextBox2.Text = ""
            ListBox2.Items.Clear()
        End If

        ' Removing ".B00" leaves the new image name, for example "GAME.DDP".
        NameOnly = Mid(Newname, 1, Len(Newname) - 4)
        ' ListBox1's scroll position is saved before GetFileList and restored afterward.
        ScrollPosition = ListBox1.TopIndex
        Exten = MediaChangeType
        DisplayInfo()
        GetFileList()
        ListBox1.TopIndex = ScrollPosition

    End Sub

    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        ' ScrollSkip is 1 only for the duration of this GetFileList call. CheckBox7, CheckBox4 and
        ' CheckBox9 do the same.
        ScrollSkip = 1
        GetFileList()
        ScrollSkip = 0
    End Sub

    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        ScrollSkip = 1
        GetFileList()
        ScrollSkip = 0
    End Sub

    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        ScrollSkip = 1
        GetFileList()
        ScrollSkip = 0
    End Sub

    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        ScrollSkip = 1
        GetFileList()
        ScrollSkip = 0
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        DataPackMediaSwitch()
        DriveToLoad = 1
        ' Drive 1 is loaded only while DDP1 is empty. The loaded name is then recorded in DDP1 and
        ' Button11 is disabled, while the label, list and other updates below run either way.
        If DDP1 = "" Then DriveDestY = 370 - 475 : DriveDestX = PicXStart + 20 : LoadDDP() : DDP1 = NameOnly : Button11.Enabled = False : Button11.BackColor = Color.DimGray : EnableBootButton()
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()
    End Sub

End Class
