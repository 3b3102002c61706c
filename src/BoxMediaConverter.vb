' Converts a disk or tape image between the disk layout, in which 512-byte pieces are swapped
' within each 4,096 bytes, and the plain data-pack layout, optionally resizing it and patching its
' contents. Loading the form reads the image header to decide whether the directory options apply,
' then MediaConverter resets the choices and records the source kind and size on Form1. Each size
' radio button stores the target size and kind on Form1 and calls Results to describe the change.
' The convert button reads the image into logical block order and applies the chosen patches
' there. It then restores the disk layout when the target is a disk, overwrites the file, swaps
' its extension when the kind changes and refreshes Form1's file list.
Option Strict On
Imports System.Io
Public Class BoxMediaConverter

    ''' <summary>
    ''' Resets the dialog for a newly opened image and records on Form1 the source kind and the size
    ''' in whole kilobytes. The kind is 1 for a data pack and 2 for either floppy type; any other
    ''' accepted type leaves MediaKind at 0 and Label90 unset.
    ''' </summary>
    Public Sub MediaConverter()

        ' The radios are unchecked before the Form1 fields and labels are cleared, so any
        ' CheckedChanged handler this fires has its size, kind and label text wiped by the lines
        ' that follow.
        CheckBox32.Checked = False
        RadioButton29.Checked = False
        RadioButton22.Checked = False
        RadioButton23.Checked = False
        RadioButton27.Checked = False
        RadioButton28.Checked = False

        Form1.MediaKind = 0
        Form1.NewMediaKind = 0
        Form1.OldSize = 0
        Form1.NewSize = 0
        Label91.Text = ""
        Label87.Text = ""
        Label88.Text = ""

        Form1.ListBox1.ClearSelected()

        ' Both rejected types clear the picker state on Form1 before leaving, so MediaKind stays 0
        ' and no source size is shown.
        If Form1.MediaType = "Unknown.BMP" Or Form1.MediaType = "Cartridge.BMP" Then

            MsgBox("Only Disk or Tape Images can be converted")

            Form1.PictureBox7.Visible = False
            Form1.ComboBox1.Visible = False
            Form1.MediaType = ""
            Exit Sub
        End If

        If Form1.MediaType = "Data Pack.BMP" Then
            Form1.MediaKind = 1
        End If
        If Form1.MediaType = "Floppy Disk.BMP" Then
            Form1.MediaKind = 2
        End If
        If Form1.MediaType = "Floppy Small.BMP" Then
            Form1.MediaKind = 2
        End If
        Label69.Text = Form1.NameOnly
        ' CInt rounds the kilobyte count to the nearest whole number, with halves going to the
        ' even one; a 163,840-byte image gives 160.
        Form1.OldSize = CInt(FileLen(Form1.RomPath & Form1.NameOnly) / 1024)
        If Form1.MediaKind = 1 Then Label90.Text = "DDP - " & Form1.OldSize & "k"
        If Form1.MediaKind = 2 Then Label90.Text = "Disk - " & Form1.OldSize & "k"

        Form1.PictureBox7.Visible = False
        Form1.ComboBox1.Visible = False
        Form1.MediaType = ""

    End Sub

    ''' <summary>
    ''' Compares the source size and kind with the target fields set by the radio handlers. Sizes
    ''' are compared in kilobytes, so 160 to 256 reads as an increase; a change of kind adds a
    ''' second line about interleave.
    ''' </summary>
    Public Sub Results()

        Label87.Text = ""
        Label88.Text = ""

        If Form1.OldSize = Form1.NewSize And Form1.MediaKind = Form1.NewMediaKind Then
            Label87.Text = "The media size will not change."
            Exit Sub
        End If
        If (Form1.OldSize = Form1.NewSize) And (Form1.MediaKind <> Form1.NewMediaKind) Then
            Label87.Text = "The media size will not change."
        End If

        If Form1.OldSize < Form1.NewSize Then
            Label87.Text = "The media size will be increased."
        End If
        If Form1.OldSize > Form1.NewSize Then
            Label87.Text = "The media size will be decreased (data may be lost)."
        End If

        If Form1.MediaKind = 1 And Form1.NewMediaKind = 2 Then
            Label88.Text = "This data will be interleaved."
        End If
        If Form1.MediaKind = 2 And Form1.NewMediaKind = 1 Then
            Label88.Text = "Interleave will be removed from this disk."
        End If

    End Sub

    ''' <summary>
    ''' Reads the first 10,240 bytes of the image and looks for a fixed byte signature at offsets
    ''' 1076 to 1085. When it is found, byte 1095 is taken as the directory size in blocks and
    ''' stored in Form1.EOScheck, which otherwise stays 0 and disables the options group.
    ''' </summary>
    Private Sub BoxMediaConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim temp(1650000) As Byte

        Form1.EOScheck = 0
        NumericUpDown1.Minimum = 1
        NumericUpDown1.Maximum = 8

        On Error GoTo SkipEOS
        Dim myStream As New FileStream(Form1.RomPath & Form1.NameOnly, FileMode.Open)
        myStream.Read(temp, 0, 10240)

SkipEOS:

        ' The stream is Nothing when the image could not be opened, and temp then stays empty.
        If myStream IsNot Nothing Then myStream.Close()

        If temp(1076) = 68 And temp(1077) = 73 And temp(1078) = 82 And temp(1079) = 69 And temp(1080) = 67 Then
            If temp(1081) = 84 And temp(1082) = 79 And temp(1083) = 82 And temp(1084) = 89 And temp(1085) = 3 Then
                ' A directory already at 8 blocks cannot be enlarged, because the spinner's
                ' maximum is 8.
                If temp(1095) <> 8 Then
                    CheckBox1.Enabled = True
                Else
                    CheckBox1.Checked = False
                    CheckBox1.Enabled = False
                End If
                GroupBox3.Text = "Options"
                CheckBox31.Checked = True
                Label4.Text = temp(1095) & " blocks"
                Form1.EOScheck = temp(1095)
                ' The spinner starts one block above the current size and that value is also its
                ' floor, capped at 8; a 2-block directory offers 3 to 8.
                If temp(1095) < 8 Then
                    NumericUpDown1.Value = temp(1095) + 1
                Else
                    NumericUpDown1.Value = 8
                End If
                If temp(1095) < 8 Then
                    NumericUpDown1.Minimum = temp(1095) + 1
                Else
                    NumericUpDown1.Minimum = 8
                End If

                MediaConverter()
                Exit Sub

            End If
        End If

        GroupBox3.Enabled = False
        GroupBox3.Text = "ONLY AVAILABLE FOR AN EOS DISK/TAPE"
        Label4.Text = "No EOS Directory"
        CheckBox31.Checked = False

        MediaConverter()

    End Sub

    ''' <summary>
    ''' Builds the converted image in memory and writes it over the source file. Data goes from temp
    ''' into outfile in logical order, every patch is applied to outfile, then it goes back through
    ''' temp in the target layout before the write.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click

        Dim temp(1650000) As Byte
        Dim outfile(1650000) As Byte
        Dim i, LowByte, blocksleft, HighByte As Integer
        Dim DrivePatchSkipped, FreeBlocksSkipped As Integer
        Dim newtype, lname As String

        DrivePatchSkipped = 0
        FreeBlocksSkipped = 0

        ' With no target chosen, nothing is read or written and only the file list is refreshed.
        If Label91.Text = "" Then MsgBox("You didn't select a new type. Try again.") : GoTo RefreshList

        Dim MediaCount As Integer = 1650000

        Dim myStream As New FileStream(Form1.RomPath & Form1.NameOnly, FileMode.Open)
        ' At most 1,475,560 bytes are read, and the rest of the buffer stays zero, so a source
        ' written out at a larger NewSize is padded with zero bytes.
        myStream.Read(temp, 0, 1475560)
        myStream.Close()
        i = 0

        If Form1.MediaKind = 1 Then
            Array.Copy(temp, i, outfile, i, temp.Length)
        Else

            ' Within each 4,096-byte group the 512-byte pieces keep their places, except that
            ' pieces 1 and 5 swap and pieces 3 and 7 swap; a byte at offset 600 moves to 2,648.
            ' The swap is its own inverse, so the same pattern later restores the disk layout.
            On Error GoTo SkipOut
            Do
                Array.Copy(temp, i, outfile, i, 512)
                Array.Copy(temp, i + 512, outfile, i + 2560, 512)
                Array.Copy(temp, i + 1024, outfile, i + 1024, 512)
                Array.Copy(temp, i + 1536, outfile, i + 3584, 512)
                Array.Copy(temp, i + 2048, outfile, i + 2048, 512)
                Array.Copy(temp, i + 2560, outfile, i + 512, 512)
                Array.Copy(temp, i + 3072, outfile, i + 3072, 512)
                Array.Copy(temp, i + 3584, outfile, i + 1536, 512)
                ' The last group handled starts at 1,572,864, so bytes up to 1,576,959 are moved,
                ' which is more than a 1440k image holds.
                If i >= (1572864) Then
                    Exit Do
                End If
                i = i + 4096
            Loop
        End If
SkipOut:
        On Error GoTo 0

        ' The byte 834 to 855 past the SmartBASIC start block must read as the version string; the
        ' byte 16,385 past it is then saved in Form1.DefaultDrive and set to 4 or 8 according to
        ' MediaKind.
        If CheckBox32.Checked = True Then
            If Form1.BasicStart = 0 Then
                ' Each flag set to 1 marks a skipped patch; together they choose the closing message.
                DrivePatchSkipped = 1
                GoTo SkipBasicPatch
            End If
            Form1.PatchLocation = Form1.BasicStart * 1024 + 16385
            Form1.DefaultDrive = outfile(Form1.PatchLocation)
            Dim VersionText As String = ""
            For i = Form1.BasicStart * 1024 + 834 To Form1.BasicStart * 1024 + 855
                VersionText = VersionText & Chr(outfile(i))
            Next
            If VersionText <> "Coleco SmartBASIC V1.0" Then
                DrivePatchSkipped = 1
                GoTo SkipBasicPatch
            End If

            If Form1.MediaKind = 1 Then outfile(Form1.PatchLocation) = 4
            If Form1.MediaKind = 2 Then outfile(Form1.PatchLocation) = 8

        End If
SkipBasicPatch:

        ' The old directory size comes from byte 1095 and the new one from the spinner. Everything
        ' after the directory moves up by the difference in whole blocks and the gap is zeroed:
        ' from 2 to 4 blocks, bytes from 3,072 shift by 2,048 and bytes 3,072 to 5,119 become
        ' zero. Array.Copy handles the overlap, and the count drops bytes that would pass the
        ' buffer end.
        If CheckBox1.Checked = True Then
            Dim movesize As Integer = CInt((NumericUpDown1.Value - outfile(1095)) * 1024)
            Dim StartLengths As Integer = outfile(1095) * 1024 + 1024
            System.Array.Copy(outfile, StartLengths, outfile, StartLengths + movesize, outfile.Length - movesize - StartLengths)
            For GapByte As Integer = StartLengths To StartLengths + movesize - 1
                outfile(GapByte) = 0
            Next

            ' Entries are 26 bytes apart, starting at 1089, and each has 11 bytes at offsets 13 to
            ' 23 compared against a fixed pattern in four groups. While at least one group
            ' matches, the entry's first byte rises by the block difference; the first entry that
            ' fails all four ends the scan. Byte 1095 must keep the old size until this loop is
            ' done.
            Dim StartIDs As Integer = 1089
            Dim Mismatches As Integer = 0
            Do
                Mismatches = 0
                ' Past offset 12,000 the scan jumps beyond the header updates below, so the data
                ' stays moved but bytes 1093, 1095, 1115 and 1119 keep their old values.
                If StartIDs > 12000 Then
                    GoTo SkipDirSize
                End If
                If outfile(StartIDs + 13) <> 66 Or outfile(StartIDs + 14) <> 76 Or outfile(StartIDs + 15) <> 79 Then Mismatches = Mismatches + 1
                If outfile(StartIDs + 16) <> 67 Or outfile(StartIDs + 17) <> 75 Or outfile(StartIDs + 18) <> 83 Then Mismatches = Mismatches + 1
                If outfile(StartIDs + 19) <> 32 Or outfile(StartIDs + 20) <> 76 Or outfile(StartIDs + 21) <> 69 Then Mismatches = Mismatches + 1
                If outfile(StartIDs + 22) <> 70 Or outfile(StartIDs + 23) <> 84 Then Mismatches = Mismatches + 1
                If Mismatches < 4 Then
                    ' The sum is a Decimal; CByte raises an OverflowException above 255, and no On
                    ' Error handler is active at this point.
                    outfile(StartIDs) = CByte(outfile(StartIDs) + NumericUpDown1.Value - outfile(1095))
                End If
                If Mismatches >= 4 Then Exit Do
                StartIDs = StartIDs + 26
            Loop
            outfile(1093) = CByte(NumericUpDown1.Value)
            outfile(1095) = CByte(NumericUpDown1.Value)
            outfile(1115) = CByte(NumericUpDown1.Value + 1)
            ' Byte 1119 drops by the new size less the spinner's floor, and that floor was the old
            ' size plus one; going from 2 to 4 lowers it by 1.
            outfile(1119) = CByte(outfile(1119) - (NumericUpDown1.Value - NumericUpDown1.Minimum))
        End If
SkipDirSize:

        If CheckBox31.Checked = True Then
            ' A zero Form1.BlocksLeft means there is no free-block count to update, so only the
            ' message flag is set.
            If Form1.BlocksLeft = 0 Then
                FreeBlocksSkipped = 1
                GoTo SkipBlocksLeft
            End If
            ' Free blocks equal capacity minus used blocks, directory blocks and one more. On a
            ' 160k disk with 50 used and a 2-block directory, that gives 107. The directory size
            ' is byte 1095, which an enlarged directory has already been given.
            If RadioButton29.Checked = True Then blocksleft = 256 - (Form1.BlocksUsed + outfile(1095) + 1)
            If RadioButton28.Checked = True Then blocksleft = 160 - (Form1.BlocksUsed + outfile(1095) + 1)
            If RadioButton27.Checked = True Then blocksleft = 320 - (Form1.BlocksUsed + outfile(1095) + 1)
            If RadioButton23.Checked = True Then blocksleft = 720 - (Form1.BlocksUsed + outfile(1095) + 1)
            If RadioButton22.Checked = True Then blocksleft = 1440 - (Form1.BlocksUsed + outfile(1095) + 1)
            If blocksleft < 0 Then blocksleft = 0
            ' The count is written as two little-endian bytes at Form1.BlocksLeftLocation; 1,335
            ' becomes low byte 55 and high byte 5.
            If blocksleft < 256 Then
                outfile(Form1.BlocksLeftLocation) = CByte(blocksleft)
                outfile(Form1.BlocksLeftLocation + 1) = 0
            Else
                HighByte = blocksleft \ 256
                LowByte = blocksleft - (HighByte * 256)
                outfile(Form1.BlocksLeftLocation) = CByte(LowByte)
                outfile(Form1.BlocksLeftLocation + 1) = CByte(HighByte)
            End If
        End If
SkipBlocksLeft:
        ' This must run after every patch, whichever were applied, so the re-interleaved copy in
        ' temp carries them.
        If Form1.NewMediaKind = 1 Then
            Array.Copy(outfile, 0, temp, 0, temp.Length)
        Else
            i = 0
            On Error GoTo SkipTemp
            Do
                Array.Copy(outfile, i, temp, i, 512)
                Array.Copy(outfile, i + 512, temp, i + 2560, 512)
                Array.Copy(outfile, i + 1024, temp, i + 1024, 512)
                Array.Copy(outfile, i + 1536, temp, i + 3584, 512)
                Array.Copy(outfile, i + 2048, temp, i + 2048, 512)
                Array.Copy(outfile, i + 2560, temp, i + 512, 512)
                Array.Copy(outfile, i + 3072, temp, i + 3072, 512)
                Array.Copy(outfile, i + 3584, temp, i + 1536, 512)
                If i >= (1572864) Then
                    Exit Do
                End If
                i = i + 4096
            Loop
        End If
SkipTemp:
        ' Later errors, such as a failed write, are not sent back to a label above.
        On Error GoTo 0

        ' Only the disk layout is copied back; for a data pack, outfile already holds the final
        ' bytes.
        If Form1.NewMediaKind = 2 Then
            Array.Copy(temp, 0, outfile, 0, MediaCount)
        End If

        ' FileMode.Create truncates the source file, and exactly NewSize kilobytes are written, so
        ' shrinking drops the tail and growing adds zero bytes from the buffer.
        Dim newfile As New FileStream(Form1.RomPath & Form1.NameOnly, FileMode.Create)
        newfile.Write(outfile, 0, (Form1.NewSize * 1024))
        newfile.Close()

        ' The file is renamed only when the kind changes, by swapping its three-letter extension
        ' with its pair: GAME.DSK becomes GAME.DDP, and an extension outside the table becomes
        ' UNK.
        If Form1.MediaKind <> Form1.NewMediaKind Then

            lname = Form1.NameOnly
            newtype = UCase(Microsoft.VisualBasic.Right(lname, 3))
            If newtype = "DSK" Then
                newtype = "DDP"
            ElseIf newtype = "DS2" Then
                newtype = "DD2"
            ElseIf newtype = "DS3" Then
                newtype = "DD3"
            ElseIf newtype = "DS4" Then
                newtype = "DD4"
            ElseIf newtype = "DDP" Then
                newtype = "DSK"
            ElseIf newtype = "DD2" Then
                newtype = "DS2"
            ElseIf newtype = "DD3" Then
                newtype = "DS3"
            ElseIf newtype = "DD4" Then
                newtype = "DS4"
            ElseIf newtype = "UNK" Then
                newtype = "UN1"
            ElseIf newtype = "UN1" Then
                newtype = "UNK"
            Else
                newtype = "UNK"
            End If
            ' Left keeps everything except the last three characters, so the dot stays; RenameFile
            ' takes only the new name and keeps the folder.
            lname = Microsoft.VisualBasic.Left(lname, Len(lname) - 3) & newtype
            ' A media that already has the new name is not replaced; the converted one keeps its
            ' old name.
            On Error Resume Next
            My.Computer.FileSystem.RenameFile(Form1.RomPath & Form1.NameOnly, lname)
            If Err.Number <> 0 Then MsgBox("The media could not be renamed to " & lname & ": " & Err.Description)
            On Error GoTo 0

        End If

        ' The form closes before the messages and the list refresh, which still run in this
        ' handler.
        Me.Close()

        If DrivePatchSkipped = 0 And FreeBlocksSkipped = 0 Then MsgBox("The conversion is complete")
        If DrivePatchSkipped = 0 And FreeBlocksSkipped = 1 Then MsgBox("The conversion is complete but it did not appear to contain an EOS file system. The free blocks amount was not updated")
        If DrivePatchSkipped = 1 And FreeBlocksSkipped = 0 Then MsgBox("The conversion is complete but SmartBasic 1.0 was not recognized. The default drive patch was not applied.")
        If DrivePatchSkipped = 1 And FreeBlocksSkipped = 1 Then MsgBox("The conversion is complete but SmartBasic 1.0 and an EOS file system were not recognized. No patches were applied.")

RefreshList:
        ' This label is also where a missing target choice ends up; ScrollSkip is raised only
        ' while GetFileList runs.
        Form1.ScrollSkip = 1
        Form1.GetFileList()
        Form1.ScrollSkip = 0

        GroupBox3.Enabled = False

    End Sub

    ''' <summary>
    ''' Each size radio sets the target label, the size in kilobytes and the kind (1 for the data
    ''' pack, 2 for disks), then calls Results. CheckedChanged also fires when a radio is unchecked,
    ''' so these fields are written then too; only enabling the options group checks Checked.
    ''' </summary>
    Private Sub RadioButton29_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged

        Label91.Text = "DDP - 256k"
        Form1.NewSize = 256
        Form1.NewMediaKind = 1
        Results()

        If RadioButton29.Checked = True Then GroupBox3.Enabled = True

    End Sub

    Private Sub RadioButton28_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged

        Label91.Text = "Disk - 160k"
        Form1.NewSize = 160
        Form1.NewMediaKind = 2
        Results()

        If RadioButton28.Checked = True Then GroupBox3.Enabled = True

    End Sub

    Private Sub RadioButton27_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged

        Label91.Text = "Disk - 320k"
        Form1.NewSize = 320
        Form1.NewMediaKind = 2
        Results()

        If RadioButton27.Checked = True Then GroupBox3.Enabled = True

    End Sub

    Private Sub RadioButton23_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged

        Label91.Text = "Disk - 720k"
        Form1.NewSize = 720
        Form1.NewMediaKind = 2
        Results()

        If RadioButton23.Checked = True Then GroupBox3.Enabled = True

    End Sub

    Private Sub RadioButton22_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged

        Label91.Text = "Disk - 1440k"
        Form1.NewSize = 1440
        Form1.NewMediaKind = 2
        Results()

        If RadioButton22.Checked = True Then GroupBox3.Enabled = True

    End Sub

    ''' <summary>
    ''' Closes the dialog without converting, so the source file is not changed.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click

        Me.Close()
        If RadioButton29.Checked = True Then GroupBox3.Enabled = True

    End Sub

    ''' <summary>
    ''' Checking the box while the directory is under 8 blocks also checks CheckBox31, so the
    ''' free-block count is recomputed after the directory is enlarged; unchecking only greys the
    ''' spinner.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True And Form1.EOScheck <> 8 Then
            EnableDirSize()
            CheckBox31.Checked = True
        Else
            DisableDirSize()
        End If
    End Sub

    ''' <summary>
    ''' These two change only colours: the spinner stays enabled either way, and conversion reads
    ''' CheckBox1 rather than these colours.
    ''' </summary>
    Private Sub EnableDirSize()
        NumericUpDown1.BackColor = Color.Silver
        NumericUpDown1.ForeColor = Color.Black
        Label2.ForeColor = Color.White
    End Sub

    Private Sub DisableDirSize()
        NumericUpDown1.BackColor = Color.DimGray
        NumericUpDown1.ForeColor = Color.DimGray
        Label2.ForeColor = Color.DimGray
    End Sub

End Class
