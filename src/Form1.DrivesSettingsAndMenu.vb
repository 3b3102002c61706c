' Handles the main form's drive, media, settings and hex-editor controls. Each drive button first
' swaps the media picture and MediaType through a media-switch routine. Only when its slot name is
' empty does it set the shared destination and size fields, call the loader, store NameOnly as the
' slot name and grey itself out; the labels, the blank-media button and the file list are then
' refreshed either way. Clicks on drive text boxes set ClickX and ClickY and hand off to
' UnLoadDrives, while the editor buttons move StartBlock within EditLength and redraw through
' BinaryShow, UpdateBlock and ReadDiskContents in that order. Settings are written one bare value
' per line under bracketed headers, so each value is known only by its position.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a data pack into drive 2 when that slot is empty. DriveToLoad, DriveDestX and
    ''' DriveDestY are all set before LoadDDP is called, and NameOnly is read back afterwards as the
    ''' loaded name.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' Runs before the slot test, so the picture and MediaType switch to the data pack even
        ' when drive 2 is already full.
        DataPackMediaSwitch()
        DriveToLoad = 2
        ' This value stays only when the slot is already filled; the empty-slot branch replaces it
        ' with +110.
        DriveDestX = PicXStart + 116
        If DDP2 = "" Then 'look for empty space

            DriveDestY = -105

            DriveDestX = PicXStart + 110

            LoadDDP()
            ' A non-empty slot name stops this branch from running again, and disabling the button
            ' blocks a second click as well.
            DDP2 = NameOnly
            Button12.Enabled = False
            Button12.BackColor = Color.DimGray
            EnableBootButton()
        End If
        ' These three refreshes run whether or not anything was loaded.
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub

    ''' <summary>
    ''' Drive 3's data pack position depends on NumericUpDown1. A value of 3 places it at Y -100 and
    ''' a value of 4 at Y -170, both at X +530. Only one branch can match the single control value,
    ''' and with any other value nothing is loaded.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        DataPackMediaSwitch()
        DriveToLoad = 3
        DriveDestX = PicXStart + 116

        If DDP3 = "" And NumericUpDown1.Value = 3 Then 'look for empty space

            DriveDestY = -100

            DriveDestX = PicXStart + 530

            LoadDDP()
            DDP3 = NameOnly
            Button13.Enabled = False
            Button13.BackColor = Color.DimGray
            EnableBootButton()
        End If
        If DDP3 = "" And NumericUpDown1.Value = 4 Then ' look for empty space
            DriveDestY = -170
            DriveDestX = PicXStart + 530

            LoadDDP()
            DDP3 = NameOnly
            Button13.Enabled = False
            Button13.BackColor = Color.DimGray
            EnableBootButton()
        End If
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub

    ''' <summary>
    ''' Loads a data pack into drive 4 at the same spot as drive 3 uses when NumericUpDown1 is 3,
    ''' but only when DDP4 is empty.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        DataPackMediaSwitch()
        DriveToLoad = 4
        DriveDestX = PicXStart + 116
        If DDP4 = "" Then ' look for empty space
            DriveDestY = -100
            DriveDestX = PicXStart + 530

            LoadDDP()
            DDP4 = NameOnly
            Button14.Enabled = False
            Button14.BackColor = Color.DimGray
            EnableBootButton()
        End If
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub

    ''' <summary>
    ''' Prepares the form for data-pack media. It clears the list selection, hides ComboBox1 and
    ''' repaints at once so the hide shows before the slower image loads, then sets MediaType and
    ''' shows the pack picture in both picture boxes.
    ''' </summary>
    Sub DataPackMediaSwitch()
        Dim PPath As String
        ListBox1.ClearSelected()
        ComboBox1.Visible = False
        Refresh()
        MediaType = "Data Pack.BMP"
        PPath = MyAppPath & "/Evteno Pics/Data Pack.BMP"
        ' Each picture box gets its own Image loaded from the same file, and the one it had is
        ' released.
        If PictureBox3.Image IsNot Nothing Then PictureBox3.Image.Dispose()
        ' Image.FromFile keeps the file open until the image is disposed, so disposing the
        ' previous image first also frees its file handle.
        PictureBox3.Image = Image.FromFile(PPath)
        If PictureBox7.Image IsNot Nothing Then PictureBox7.Image.Dispose()
        PictureBox7.Image = Image.FromFile(PPath)
    End Sub

    ''' <summary>
    ''' Loads a floppy into drive 1 when LDrive1 is empty. The target Y is the drive's row position
    ''' less 230; for example, an LDrive1Pos of 400 gives 170. X is fixed at +386 and the size at
    ''' 122 by 118.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        LFloppyMediaSwitch()
        DriveToLoad = 1
        DriveDestX = PicXStart + 116
        If LDrive1 = "" Then ' look for empty space

            DriveDestY = LDrive1Pos - 230


            DriveDestX = PicXStart + 386
            ' PW and PH are set here for the floppy picture; the data-pack handlers leave them as
            ' they were.
            PW = 122
            PH = 118
            LoadFloppy()
            LDrive1 = NameOnly
            Button18.Enabled = False
            Button18.BackColor = Color.DimGray
            EnableBootButton()
        End If
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub
    ''' <summary>
    ''' Loads a floppy into drive 2 in the same way, offsetting from LDrive2Pos.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        LFloppyMediaSwitch()
        DriveToLoad = 2
        DriveDestX = PicXStart + 116
        If LDrive2 = "" Then ' look for empty space
            DriveDestY = LDrive2Pos - 230

            DriveDestX = PicXStart + 386
            PW = 122
            PH = 118
            LoadFloppy()
            LDrive2 = NameOnly
            Button17.Enabled = False
            Button17.BackColor = Color.DimGray
            EnableBootButton()
        End If
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub
    ''' <summary>
    ''' Loads a floppy into drive 3, with its Y taken from LDrive3Pos less 230.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        LFloppyMediaSwitch()
        DriveToLoad = 3

        If LDrive3 = "" Then ' look for empty space
            DriveDestY = LDrive3Pos - 230

            DriveDestX = PicXStart + 386
            PW = 122
            PH = 118
            LoadFloppy()
            LDrive3 = NameOnly
            Button16.Enabled = False
            Button16.BackColor = Color.DimGray
            EnableBootButton()
        End If
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub

    ''' <summary>
    ''' Loads a floppy into drive 4, with its Y taken from LDrive4Pos less 230.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        LFloppyMediaSwitch()
        DriveToLoad = 4

        If LDrive4 = "" Then ' look for empty space
            DriveDestY = LDrive4Pos - 230

            DriveDestX = PicXStart + 386
            PW = 122
            PH = 118
            LoadFloppy()
            LDrive4 = NameOnly
            Button15.Enabled = False
            Button15.BackColor = Color.DimGray
            EnableBootButton()
        End If
        UpdateDriveLabels()
        UpdateBC()
        GetFileList()    ' Update the ListBox.
    End Sub
    ''' <summary>
    ''' Enables Button62 and gives it Button2's colours; DisableBC below reverses this with a fixed
    ''' dark grey and disables it.
    ''' </summary>
    Sub UpdateBC() 'set blank Media to green buttons
        Button62.ForeColor = Button2.ForeColor
        Button62.BackColor = Button2.BackColor
        Button62.Enabled = True
    End Sub
    Sub DisableBC()

        Button62.BackColor = Color.FromArgb(100, 96, 97)

        Button62.Enabled = False
    End Sub
    ''' <summary>
    ''' Does the same as DataPackMediaSwitch for floppy media, building the path from MediaType so
    ''' the picture and the type always agree.
    ''' </summary>
    Sub LFloppyMediaSwitch()
        Dim PPath As String
        ListBox1.ClearSelected()
        ComboBox1.Visible = False
        Refresh()
        MediaType = "Floppy Disk.BMP"
        PPath = MyAppPath & "/Evteno Pics/" & MediaType
        If PictureBox3.Image IsNot Nothing Then PictureBox3.Image.Dispose()
        PictureBox3.Image = Image.FromFile(PPath)
        If PictureBox7.Image IsNot Nothing Then PictureBox7.Image.Dispose()
        PictureBox7.Image = Image.FromFile(PPath)
    End Sub

    ''' <summary>
    ''' Cartridge media has no slot check here: it switches the picture and MediaType and then calls
    ''' LoadCart directly.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim PPath As String
        ListBox1.ClearSelected()
        ComboBox1.Visible = False
        Refresh()
        MediaType = "Cartridge.BMP"
        PPath = MyAppPath & "/Evteno Pics/" & MediaType
        PictureBox3.Image = Image.FromFile(PPath)
        PictureBox7.Image = Image.FromFile(PPath)
        LoadCart()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Places Panel30 at 230,7 and shows it; Button64 hides it again.
        Panel30.Left = 230
        Panel30.Top = 7
        Panel30.Visible = True

    End Sub


    ''' <summary>
    ''' Cancels the delete prompt. It hides the prompt panels, label and both buttons, then hands
    ''' input back to ListBox1.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Panel11.Visible = False
        Panel12.Visible = False
        Label25.Visible = False
        Button27.Visible = False
        Button28.Visible = False
        ListBox1.Enabled = True
        ListBox1.Focus()
    End Sub

    ''' <summary>
    ''' Confirms the delete. It removes the selected file from RomPath and also any companion file
    ''' whose name ends in B00, then refreshes the list and closes the prompt in the same way as
    ''' Button28.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Oldname = RomPath & NameOnly 'delete this file and its options
        File.Delete(Oldname)
        ' Swaps the last three characters for B00. For example, "Game.DDP" becomes "Game.B00", so
        ' this assumes a three-letter extension.
        Oldname = Mid(Oldname, 1, Len(Oldname) - 3) & "B00"
        If File.Exists(Oldname) Then
            File.Delete(Oldname)
        End If

        Call GetFileList()    ' Update the ListBox.
        Panel11.Visible = False
        Panel12.Visible = False
        Label25.Visible = False
        Button27.Visible = False
        Button28.Visible = False
        ListBox1.Enabled = True
        ListBox1.Focus()
    End Sub

    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        ' ScrollSkip is 1 only for the length of this GetFileList call and is reset straight
        ' after.
        ScrollSkip = 1 'set skip
        GetFileList()    ' Update the ListBox.
        ScrollSkip = 0 'remove skip
    End Sub

    Private Sub TextBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.Click
        ' Clicking a filled drive box makes UnLoadDrives act as if that drive's spot was clicked,
        ' and focus then moves to TextBox2.
        If TextBox8.Text = "" Then Exit Sub 'disable if no media

        ' The floppy boxes share ClickX = 580 and differ only by their drive's row position plus
        ' 25.
        ClickX = 580
        ClickY = LDrive1Pos + 25
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub

    Private Sub TextBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Click
        If TextBox9.Text = "" Then Exit Sub 'disable if no media

        ClickX = 580
        ClickY = LDrive2Pos + 25
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub

    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click
        If TextBox10.Text = "" Then Exit Sub 'disable if no media

        ClickX = 580
        ClickY = LDrive3Pos + 25
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub

    Private Sub TextBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.Click
        If TextBox11.Text = "" Then Exit Sub 'disable if no media

        ClickX = 580
        ClickY = LDrive4Pos + 25
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub
    ''' <summary>
    ''' The remaining drive boxes each pass a fixed click point to UnLoadDrives instead of one taken
    ''' from a row position.
    ''' </summary>
    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click
        If TextBox4.Text = "" Then Exit Sub 'disable if no media

        ClickX = 220
        ClickY = 220
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub

    Private Sub TextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.Click
        If TextBox5.Text = "" Then Exit Sub 'disable if no media

        ClickX = 330
        ClickY = 180
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub

    Private Sub TextBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Click
        If TextBox6.Text = "" Then Exit Sub 'disable if no media

        ClickX = 800
        ClickY = 100
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub
    Private Sub TextBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Click
        If TextBox7.Text = "" Then Exit Sub 'disable if no media

        ClickX = 800
        ClickY = 180
        Call UnLoadDrives()
        TextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Moves the editor forward by 8 * 640 = 5120 bytes. If that passes the last byte the step is
    ''' undone; for example, with an EditLength of 10000, 6000 becomes 11120, which exceeds 9999, so
    ''' it goes back to 6000.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        TextBox2.Left = 0 'remove text boxes to make editing faster
        TextBox2.Top = 0
        ' The row and bin counters restart so that the redraw begins at the new StartBlock.
        RowByte = 0
        BinCount = 0
        'increase block for series scan
        StartBlock += 8 * 640 'add 8 lines
        If StartBlock > (EditLength - 1) Then
            MsgBox("That would be past the end of the data!")
            StartBlock -= 8 * 640 ' remove
            Exit Sub
        End If
        ' DrawByte must equal StartBlock before BinaryShow runs, and UpdateBlock and
        ' ReadDiskContents follow in this order in each navigation handler.
        DrawByte = StartBlock
        Call BinaryShow()
        UpdateBlock()
        ReadDiskContents()

    End Sub

    ''' <summary>
    ''' Moves back by 5120 bytes, clamping at 0. For example, 3000 gives -2120, which becomes 0, and
    ''' the view is still redrawn from 0.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        TextBox2.Left = 0 'remove text boxes to make editing faster
        TextBox2.Top = 0
        RowByte = 0
        BinCount = 0
        'decrease block for series scan
        StartBlock = StartBlock - (8 * 640) 'remove 8 lines
        If StartBlock < 0 Then
            StartBlock = 0
        End If
        If StartBlock < 0 Then
            StartBlock = 0
            Exit Sub
        End If
        DrawByte = StartBlock
        Call BinaryShow()
        UpdateBlock()
        ReadDiskContents()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' Val returns 0 for non-numeric text, so such input jumps to address 0; only negative
        ' values are ignored here.
        If Val(TextBox16.Text) < 0 Then Exit Sub
        TextBox2.Left = 0  'remove text boxes to make editing faster
        TextBox2.Top = 0
        RowByte = 0
        BinCount = 0
        'move to specific block
        Try
            ' CInt rounds a fractional value and throws when it is out of Integer range. The catch
            ' then sets StartBlock beyond the data, so the range check below rejects it with a
            ' message.
            StartBlock = CInt(Val(TextBox16.Text))
        Catch ex As Exception
            StartBlock = EditLength + 100
        End Try

        If StartBlock > (EditLength - 1) Then
            MsgBox("Error - The data ends at address " & (EditLength - 1))
            Exit Sub
        End If

        DrawByte = StartBlock
        Call BinaryShow()

        UpdateBlock()
        ReadDiskContents()
    End Sub

    ''' <summary>
    ''' On Enter, stores the hex-cell value and steps to the next cell. The grid is 22 cells across
    ''' and 48 rows deep, with only 12 cells on the last row, which gives 47 * 22 + 12 = 1046 cells.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        ' Every key but Enter is left to the text box.
        If e.KeyValue <> Keys.Enter Then Exit Sub
        ' An empty box, which VB treats as equal to Nothing, or a value of 256 or more skips the
        ' write, but the cursor still moves on.
        If Not TextBox2.Text = Nothing And Val(TextBox2.Text) < 256 Then
            ApplyLastEdit()
        End If
        ' ClickX is the cell across a row (0 to 21) and ClickY is the row; a 22nd step wraps to the
        ' start of the next row.
        ClickX += 1
        If ClickX > 21 Then ClickX = 0 : ClickY += 1
        ' Past row 47 no new position is calculated, even though ClickX and ClickY have already
        ' been advanced.
        If ClickY > 47 Then Exit Sub
        ' When the cursor is inside the rectangle from 630 to 779 across and 20 to 666 down, the
        ' step is handled by AsciiEdit instead of CalcPosition.
        If CursorX > 629 And CursorX < 780 And CursorY > 19 And CursorY < 667 Then
            AsciiEdit()
            Exit Sub
        End If
        ' On the last row, the step from cell 11 goes no further.
        If ClickY = 47 And ClickX > 11 Then Exit Sub

        CalcPosition()
    End Sub

    ''' <summary>
    ''' On Enter in the ASCII box, the edit is always applied and the cell advances with the same
    ''' 22-cell wrap as the hex box.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyValue <> Keys.Enter Then Exit Sub
        ApplyLastAsciiEdit()
        ClickX += 1
        If ClickX > 21 Then ClickX = 0 : ClickY += 1
        If ClickY > 47 Then Exit Sub
        CalcPosition()

    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        '*** Evteno memory map settings
        Me.Invalidate()

    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        '*** Evteno memory map settings
        Me.Invalidate()
    End Sub



    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        '*** Evteno memory map settings
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Shows the custom dialog and fills its ListBox3 with the bare file names found in the patches
    ''' folder.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click

        BoxCustomSB1.Visible = True


        'create fresh list
        Dim FileName As String = ""
        Dim i As Integer
        Dim FileTest As String

        '=================== add smartbasic software
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(MyAppPath & "\Patches\Smartbasic 1.0")
            ' GetFiles returns full paths, so a separator ("\" or "/") is found before i reaches 0.
            i = Len(foundFile)
            Do
                ' Walks back from the last character to the last "\" or "/". For example,
                ' "...\Smartbasic 1.0\PATCH.DSK" gives "PATCH.DSK".
                FileTest = Mid$(foundFile, i, 1)
                If FileTest Like "[\/]" Then
                    Exit Do
                Else
                    FileName = FileTest & FileName
                End If
                i = i - 1
            Loop
            BoxCustomSB1.ListBox3.Items.Add(FileName)
            'set back to ""
            FileName = ""
        Next
    End Sub


    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged

        ' When DriveTrigger is 1 the output is cleared before the form is repainted for the new
        ' value.
        If DriveTrigger = 1 Then ClearEvtenoOut()
        Me.Invalidate()

    End Sub

    Private Sub TrackBar11_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        ' Each slider handler copies its value into a matching label so the number shows while
        ' dragging.
        Label4.Text = TrackBar11.Value
    End Sub

    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        Label35.Text = TrackBar5.Value
    End Sub

    Private Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        Label43.Text = TrackBar7.Value
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        Label49.Text = TrackBar6.Value
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        Label50.Text = TrackBar8.Value
    End Sub

    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        Label52.Text = TrackBar9.Value
    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        Label55.Text = TrackBar10.Value
    End Sub
    ''' <summary>
    ''' Saves every option to the settings file, replacing any existing one, since StreamWriter with
    ''' only a path overwrites it. Values carry no keys, so adding, removing or reordering a line
    ''' changes the meaning of every line after it in that section.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        'settings file
        Dim filepath As String
        filepath = MyAppPath & "\" & "Vadam-Settings.ini"
        Dim writer As StreamWriter = New StreamWriter(filepath)


        '***** drives ***********
        writer.WriteLine("[drives]")
        writer.WriteLine(NumericUpDown1.Value)
        writer.WriteLine(NumericUpDown2.Value)
        writer.WriteLine(TrackBar3.Value) 'Cpu Speed
        writer.WriteLine(TrackBar4.Value) 'Cpu Keyboard
        writer.WriteLine(TrackBar11.Value) 'Cpu Sn

        '*** Memory map
        writer.WriteLine("")
        writer.WriteLine("[memory]")
        writer.WriteLine(TrackBar2.Value)

        '*** Processor
        writer.WriteLine("")
        writer.WriteLine("[processor]")
        writer.WriteLine(TrackBar1.Value)

        '*** Controllers
        writer.WriteLine("")
        writer.WriteLine("[controllers]")
        ' Checked states are written as True or False text.
        writer.WriteLine(RadioButton5.Checked)
        writer.WriteLine(RadioButton1.Checked)
        writer.WriteLine(RadioButton3.Checked)
        writer.WriteLine(RadioButton13.Checked)
        writer.WriteLine(RadioButton4.Checked)
        writer.WriteLine(RadioButton14.Checked)
        writer.WriteLine(RadioButton2.Checked)
        writer.WriteLine(CheckBox21.Checked)
        writer.WriteLine(CheckBox20.Checked)
        writer.WriteLine(CheckBox18.Checked)
        writer.WriteLine(CheckBox19.Checked)

        writer.WriteLine(TrackBar5.Value) 'Floppy Sn
        writer.WriteLine(CheckBox26.Checked)
        writer.WriteLine(CheckBox22.Checked)
        writer.WriteLine(CheckBox23.Checked)
        writer.WriteLine(CheckBox24.Checked)
        writer.WriteLine(CheckBox25.Checked)


        '*** video
        writer.WriteLine("")
        writer.WriteLine("[video]")
        writer.WriteLine(CheckBox14.Checked)
        writer.WriteLine(CheckBox15.Checked)
        writer.WriteLine(CheckBox16.Checked)
        writer.WriteLine(CheckBox17.Checked)
        writer.WriteLine(CheckBox27.Checked)
        writer.WriteLine(CheckBox3.Checked)
        writer.WriteLine(CheckBox28.Checked)
        writer.WriteLine(NumericUpDown4.Value) 'Video Sn
        writer.WriteLine(RadioButton6.Checked)
        writer.WriteLine(RadioButton7.Checked)

        '*** printer
        writer.WriteLine("")
        writer.WriteLine("[printer]")
        writer.WriteLine(RadioButton12.Checked)
        writer.WriteLine(RadioButton8.Checked)

        '*** audio
        writer.WriteLine("")
        writer.WriteLine("[audio]")
        writer.WriteLine(TrackBar7.Value) 'lf
        writer.WriteLine(TrackBar6.Value) '.5
        writer.WriteLine(TrackBar8.Value) '2
        writer.WriteLine(TrackBar9.Value) 'rf
        writer.WriteLine(TrackBar10.Value) 'ef

        '*** virtual evteno
        writer.WriteLine("")
        writer.WriteLine("[virtual evteno]")
        writer.WriteLine(CheckBox5.Checked)
        writer.WriteLine(CheckBox11.Checked)
        writer.WriteLine(CheckBox6.Checked)
        writer.WriteLine(CheckBox10.Checked)
        writer.WriteLine(CheckBox32.Checked)
        writer.WriteLine(CheckBox12.Checked)
        writer.WriteLine(CheckBox13.Checked)
        writer.WriteLine(CheckBox8.Checked) 'Vlab screen color match
        ' If no item is selected, WriteLine writes an empty line, which keeps the line count the
        ' same.
        writer.WriteLine(ComboBox2.SelectedItem)  'VLab Volume
        writer.WriteLine(ComboBox3.SelectedItem)  'VLab Desk Sn

        writer.WriteLine(CheckBox33.Checked)
        writer.WriteLine(CheckBox29.Checked)

        ' Theme, background and folder values close the last section, and a blank line ends the
        ' file.
        writer.WriteLine(Theme)
        writer.WriteLine(desk)
        writer.WriteLine(wall)
        writer.WriteLine(RomPath)
        writer.WriteLine(RomBrowse)
        writer.WriteLine(BGFile)
        writer.WriteLine("")

        ' The file is closed before SaveTheme runs, and the confirmation appears only after both
        ' have finished.
        writer.Close()
        Call SaveTheme()
        MessageBox.Show("Your Settings Have Been Saved.")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' The current file is deleted first because CopyFile without overwrite fails when the
        ' target exists. Only the file is replaced; the controls keep their current values until
        ' restart.
        File.Delete(MyAppPath & "\" & "Vadam-Settings.ini")
        My.Computer.FileSystem.CopyFile(MyAppPath & "\" & "Default.ini", MyAppPath & "\" & "Vadam-Settings.ini")
        MessageBox.Show("Original Settings Restored - Restart Virtual Evteno")
    End Sub
    ''' <summary>
    ''' Lets the user choose a ROM folder, starting at the desktop. Cancel changes nothing.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        Dim fbd As New System.Windows.Forms.FolderBrowserDialog
        fbd.Description = "Choose Your Roms/images Folder."
        fbd.ShowNewFolderButton = False
        fbd.RootFolder = System.Environment.SpecialFolder.Desktop
        fbd.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
        If fbd.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' The trailing backslash lets file names be appended directly, as in RomPath & NameOnly.
        RomBrowse = fbd.SelectedPath & "\"
        ' The chosen folder takes effect only when CheckBox33 is checked; otherwise it is just
        ' stored in RomBrowse for later.
        If CheckBox33.Checked Then
            RomPath = RomBrowse
            MessageBox.Show("New location has been selected.")
            ScrollSkip = 1 'set skip
            GetFileList()    ' Update the ListBox.
            ScrollSkip = 0 'remove skip
        Else
            MessageBox.Show("New location has been selected but it will only apply when the checkbox is checked.")
        End If

    End Sub

    ''' <summary>
    ''' Switches RomPath between the browsed folder and the default, then reloads the file list.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged

        If CheckBox33.Checked = True Then RomPath = RomBrowse
        If CheckBox33.Checked = False Then RomPath = RomDefault

        ScrollSkip = 1 'set skip
        GetFileList()    ' Update the ListBox.
        ScrollSkip = 0 'remove skip
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        '***** Input Kbytes and output the absolute address *******
        If Val(TextBox21.Text) < 0 Then Exit Sub
        TextBox2.Left = 0  'remove text boxes to make editing faster
        TextBox2.Top = 0
        RowByte = 0
        BinCount = 0
        'move to specific block; past the end it is held at EditLength, which the check refuses
        StartBlock = CInt(Math.Min(Val(TextBox21.Text) * 1024, EditLength))

        If StartBlock > (EditLength - 1) Then
            MsgBox("That block does not exist!")
            Exit Sub
        End If

        DrawByte = StartBlock
        Call BinaryShow()

        UpdateBlock()
        ReadDiskContents()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Panel30.Visible = False

    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' The rename box is shown and then placed 235 to the right of and 366 below the form's
        ' top-left corner.
        BoxRename.Show()
        BoxRename.Left = Me.Left + 235 'set position
        BoxRename.Top = Me.Top + 366
        ' Removes the dot and the extension, so "Game.DDP" shows as "Game".
        BoxRename.TextBox1.Text = Path.GetFileNameWithoutExtension(NameOnly)  'this is file name only
        BoxRename.TextBox1.Focus()
    End Sub
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' EOScheck and the converter's three checkboxes are reset before ShowDialog, which blocks
        ' until the converter closes.
        EOScheck = 0

        BoxMediaConverter.CheckBox1.Checked = False
        BoxMediaConverter.CheckBox31.Checked = False
        BoxMediaConverter.CheckBox32.Checked = False
        BoxMediaConverter.ShowDialog()  'load dialogue box
    End Sub
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        ' Opens the copy box at the same offset as the rename box, pre-filled with the selected
        ' name without its extension.
        BoxCopy.Show()
        BoxCopy.Left = Me.Left + 235 'set position
        BoxCopy.Top = Me.Top + 366
        BoxCopy.TextBox23.Text = Path.GetFileNameWithoutExtension(NameOnly)  'this is file name only
        BoxCopy.TextBox23.Focus()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ' Opens the blank-media box non-modally.
        BoxBlankMedia.Show()
    End Sub

    ''' <summary>
    ''' Resets every option, number, text and label on the block-copy box to a blank state, so a
    ''' previous run leaves nothing behind, and then shows it.
    ''' </summary>
    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        BoxBlockCopy.Label6.Visible = False
        BoxBlockCopy.Button67.Enabled = True
        ' Mes is reset to 0 here, as it is used to check whether the message screen has finished.
        Mes = 0 'used to check for finished on message screen
        BoxBlockCopy.Button68.Visible = True  'return to origin
        BoxBlockCopy.RadioButton1.Checked = False
        BoxBlockCopy.RadioButton2.Checked = False
        BoxBlockCopy.RadioButton3.Checked = False
        BoxBlockCopy.RadioButton4.Checked = False
        BoxBlockCopy.RadioButton5.Checked = False
        BoxBlockCopy.RadioButton6.Checked = False
        BoxBlockCopy.RadioButton7.Checked = False
        BoxBlockCopy.RadioButton8.Checked = False
        BoxBlockCopy.RadioButton9.Checked = False
        BoxBlockCopy.RadioButton10.Checked = False
        BoxBlockCopy.RadioButton11.Checked = False
        BoxBlockCopy.RadioButton12.Checked = False
        BoxBlockCopy.RadioButton13.Checked = False
        BoxBlockCopy.RadioButton14.Checked = False
        BoxBlockCopy.RadioButton15.Checked = False
        BoxBlockCopy.RadioButton16.Checked = False
        BoxBlockCopy.NumericUpDown1.Value = 0
        BoxBlockCopy.NumericUpDown2.Value = 0
        BoxBlockCopy.NumericUpDown3.Value = 0
        BoxBlockCopy.TextBox1.Text = ""
        BoxBlockCopy.TextBox2.Text = ""
        BoxBlockCopy.TextBox3.Text = ""
        BoxBlockCopy.TextBox4.Text = ""
        BoxBlockCopy.Label7.Visible = False
        BoxBlockCopy.Label6.Visible = False
        BoxBlockCopy.Button67.Text = "Start Copy"
        BoxBlockCopy.Enabled = True
        BoxBlockCopy.Show()
    End Sub

End Class
