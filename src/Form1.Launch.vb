' Stages the selected media, launches the emulator inside DOSBox, then collects what the run
' produced. LaunchEvteno drives the whole sequence. It picks the boot item, empties Temp, and
' writes three files from the form's settings: the DOSBox config, a batch file and the emulator's
' option file. It then copies each image into Temp, runs DOSBox hidden and waits for it to exit.
' Afterwards it gathers screenshots and snapshots, moves the images back and files any printer
' output. The helpers take their inputs through shared form fields rather than parameters, so each
' caller must set them first: FileSource and FileDest for copies, HeaderSlot for write-protect
' checks, FileNoPath for the copy routines, and CountShot and DriveCount for numbering.
Imports System.IO.File
Imports Microsoft
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one complete emulator session. The form is hidden while the emulator runs, and the
    ''' routine does not return until the DOSBox process has ended.
    ''' </summary>
    Sub LaunchEvteno()
        PictureBox7.Visible = False
        ComboBox1.Visible = False
        ListBox2.Items.Clear()
       
        ' The first non-empty slot becomes the boot item, in this order: cartridge, LDrive1 to
        ' LDrive4, then DDP1 to DDP4. For a String, comparing with Nothing is the same as
        ' comparing with "". If every slot is empty, BootItem, BootFile and BootDrive keep their
        ' earlier values.
        If Cartridge <> Nothing Then
            BootItem = Cartridge
            BootFile = Me.ListBox1.Text
            BootDrive = "Cart"

        ElseIf LDrive1 <> Nothing Then
            BootItem = LDrive1
            BootFile = Me.ListBox1.Text
            BootDrive = "LDrive1"

        ElseIf LDrive2 <> Nothing Then
            BootItem = LDrive2
            BootFile = Me.ListBox1.Text
            BootDrive = "LDrive2"

        ElseIf LDrive3 <> Nothing Then
            BootItem = LDrive3
            BootFile = Me.ListBox1.Text
            BootDrive = "LDrive3"

        ElseIf LDrive4 <> Nothing Then
            BootItem = LDrive4
            BootFile = Me.ListBox1.Text
            BootDrive = "LDrive4"

        ElseIf DDP1 <> Nothing Then
            BootItem = DDP1
            BootFile = Me.ListBox1.Text
            BootDrive = "DDP1"

        ElseIf DDP2 <> Nothing Then
            BootItem = DDP2
            BootFile = Me.ListBox1.Text
            BootDrive = "DDP2"

        ElseIf DDP3 <> Nothing Then
            BootItem = DDP3
            BootFile = Me.ListBox1.Text
            BootDrive = "DDP3"

        ElseIf DDP4 <> Nothing Then
            BootItem = DDP4
            BootFile = Me.ListBox1.Text
            BootDrive = "DDP4"

        End If
        ' Any error from here on jumps to ErrMsg, which shows the form again and reports the error
        ' number. Errors in the lines above are not caught by this handler.
        On Error GoTo ErrMsg
        PictureBox6.Image = Image.FromFile(MyAppPath & "/Evteno Pics/Evteno-Logo.bmp")
        
        ''clear temp folder
        Dim foundFile As String
        ' Temp has to be emptied first. The later File.Copy calls do not overwrite, so they would
        ' fail on a file left from an earlier run. Stale screenshots would also be collected again
        ' by CopyAllShots.
        For Each foundFile In My.Computer.FileSystem.GetFiles(MyAppPath & "\Temp", FileIO.SearchOption.SearchTopLevelOnly, "*.*")
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(foundFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
        Next

        '' Write Vadam config

        Dim DosBoxConfig As StreamWriter = New StreamWriter(MyAppPath & "\Vadam.cfg")

        ' Vadam.cfg is the DOSBox configuration. The [autoexec] section at its end runs the
        ' emulator and then exits, which closes DOSBox and lets WaitForExit return.
        DosBoxConfig.WriteLine("[render]")
        If CheckBox28.Checked = True Then

            DosBoxConfig.WriteLine("frameskip=" & Me.NumericUpDown4.Value)
        End If
        If Me.CheckBox3.Checked = False Then
            DosBoxConfig.WriteLine("aspect=false")
        End If
        If Me.CheckBox3.Checked = True Then
            DosBoxConfig.WriteLine("aspect=true")
        End If
        DosBoxConfig.WriteLine("scaler=" & Me.ComboBox2.SelectedItem)
        DosBoxConfig.WriteLine("output=" & Me.ComboBox3.SelectedItem)
        DosBoxConfig.WriteLine("[sdl]")
        If CheckBox27.Checked = True Then
            DosBoxConfig.WriteLine("fullscreen=true")
        End If
        ' WriteLine adds its own line break after the LF, so this produces an empty line between
        ' sections.
        DosBoxConfig.WriteLine(ControlChars.Lf)
        DosBoxConfig.WriteLine("[gus]")
        DosBoxConfig.WriteLine("gus=false")
        DosBoxConfig.WriteLine("[speaker]")
        DosBoxConfig.WriteLine("disney = False")
        DosBoxConfig.WriteLine("[mixer]")
        DosBoxConfig.WriteLine("nosound=false")
        DosBoxConfig.WriteLine("rate=44100")
        DosBoxConfig.WriteLine("blocksize=2048")
        DosBoxConfig.WriteLine("prebuffer=10")
        DosBoxConfig.WriteLine("[autoexec]")
        DosBoxConfig.WriteLine("echo off")
        DosBoxConfig.WriteLine("cls")

        ' MyAppPath is mounted as drive C: inside DOSBox. That is why every emulator path below,
        ' such as C:\Temp and C:\Printer, refers to a folder under MyAppPath.
        DosBoxConfig.WriteLine("mount c """ & MyAppPath)

        DosBoxConfig.WriteLine("cls")

        ' The cartridge is passed as C:\Temp\CART.ROM, while LoadCartridge stages it as CART.
        ' followed by the last three characters of its own name.
        If Cartridge <> "" Then DosBoxConfig.WriteLine("C:\adamem\adamem -cv C:\Temp\CART.ROM")
        If Cartridge = "" Then DosBoxConfig.WriteLine("C:\adamem\adamem")
        DosBoxConfig.WriteLine("exit")
        DosBoxConfig.Close()

        ''write bat file for execution of DosBox
        Dim BatchFile As StreamWriter = New StreamWriter(MyAppPath & "\DosRun.Bat")
        ' Each path is wrapped in quotes so the batch line still works when MyAppPath contains
        ' spaces.
        BatchFile.WriteLine("""" & MyAppPath & "\DOSBox-0.72\DosBox.exe"" -noconsole -Conf" & " """ & MyAppPath & "\Vadam.cfg""")
        BatchFile.Close()

        ''write evteno config in order to load variable requirements 
        Dim EmulatorConfig As StreamWriter = New StreamWriter(MyAppPath & "\Adamem\adamem.cfg")
        EmulatorConfig.WriteLine("-verbose 0")
        ' The slider is inverted before it is written, and the subtraction happens before the &
        ' join. For example, a slider value of 150 gives "-tapespeed 51", so moving the slider
        ' right writes a smaller number.
        EmulatorConfig.WriteLine("-tapespeed " & 201 - TrackBar3.Value)
        EmulatorConfig.WriteLine("-diskspeed " & 201 - TrackBar4.Value)
        EmulatorConfig.WriteLine("-cpuspeed " & TrackBar1.Value)
        If CheckBox1.Checked = True Then EmulatorConfig.WriteLine("-sync 0")
        ' Every radio button and checkbox test is separate. More than one "-expansion" line is
        ' written if more than one condition holds.
        If RadioButton3.Checked = True Then EmulatorConfig.WriteLine("-expansion 4")
        If RadioButton13.Checked = True Then EmulatorConfig.WriteLine("-expansion 3")
        If RadioButton4.Checked = True Then EmulatorConfig.WriteLine("-expansion 1")
        If RadioButton14.Checked = True Then EmulatorConfig.WriteLine("-expansion 2")
        ' Under RadioButton2, the two checkboxes choose the value: CheckBox18 alone gives 6,
        ' CheckBox19 alone gives 7, and both give 5. If neither is checked, no expansion line is
        ' written.
        If RadioButton2.Checked = True And CheckBox18.Checked = True And CheckBox19.Checked = False Then EmulatorConfig.WriteLine("-expansion 6")
        If RadioButton2.Checked = True And CheckBox19.Checked = True And CheckBox18.Checked = False Then EmulatorConfig.WriteLine("-expansion 7")
        If RadioButton2.Checked = True And CheckBox18.Checked = True And CheckBox19.Checked = True Then EmulatorConfig.WriteLine("-expansion 5")
        ' If RadioButton5 is not checked, CheckBox21 and CheckBox20 pick the joystick mode: both
        ' give 1, CheckBox21 alone gives 3, CheckBox20 alone gives 2. Neither checked writes no
        ' joystick line.
        If RadioButton5.Checked = True Then EmulatorConfig.WriteLine("-joystick 0")
        If RadioButton5.Checked = False Then
            If CheckBox21.Checked = True And CheckBox20.Checked = True Then EmulatorConfig.WriteLine("-joystick 1")
            If CheckBox21.Checked = True And CheckBox20.Checked = False Then EmulatorConfig.WriteLine("-joystick 3")
            If CheckBox21.Checked = False And CheckBox20.Checked = True Then EmulatorConfig.WriteLine("-joystick 2")
        End If

        EmulatorConfig.WriteLine("-sensitivity " & TrackBar5.Value)
        ' Along with the option, calibrate deletes the saved ADAMEM.JOY file.
        If CheckBox26.Checked = True Then
            EmulatorConfig.WriteLine("-calibrate 1")
            calibrate()
        End If
        
        ' These checkboxes are independent, so several "-swapbuttons" lines can be written in one
        ' run.
        If CheckBox22.Checked = True Then EmulatorConfig.WriteLine("-swapbuttons 1")
        If CheckBox23.Checked = True Then EmulatorConfig.WriteLine("-swapbuttons 4")
        If CheckBox24.Checked = True Then EmulatorConfig.WriteLine("-swapbuttons 2")
        If CheckBox25.Checked = True Then EmulatorConfig.WriteLine("-keypad 1")
        ' These two tests are inverted. An unchecked CheckBox14 writes "-sprite 1", and an
        ' unchecked CheckBox16 writes "-overscan 0".
        If CheckBox14.Checked = False Then EmulatorConfig.WriteLine("-sprite 1")
        If CheckBox15.Checked = True Then EmulatorConfig.WriteLine("-palette 1")
        If CheckBox16.Checked = False Then EmulatorConfig.WriteLine("-overscan 0")
        If CheckBox17.Checked = True Then EmulatorConfig.WriteLine("-tdos 1")
        If RadioButton6.Checked = True Then EmulatorConfig.WriteLine("-ifreq 60")
        If RadioButton7.Checked = True Then EmulatorConfig.WriteLine("-ifreq 50")
        ' C:\Printer is MyAppPath\Printer on the host. After the run, RenamePrints looks for
        ' evteno.txt in that folder.
        If RadioButton8.Checked = True Then EmulatorConfig.WriteLine("-printer C:\Printer\evteno.txt")
        ' A RAM slider at 0 writes no "-ram" line at all.
        If TrackBar2.Value > 0 Then EmulatorConfig.WriteLine("-ram " & TrackBar2.Value)
        EmulatorConfig.WriteLine("-volume " & TrackBar7.Value)
        EmulatorConfig.WriteLine("-soundquality " & TrackBar6.Value)
        EmulatorConfig.WriteLine("-reverb " & TrackBar8.Value)
        EmulatorConfig.WriteLine("-chorus " & TrackBar9.Value)
        EmulatorConfig.WriteLine("-stereo " & TrackBar10.Value)
        EmulatorConfig.WriteLine("-sound 255")
        If CheckBox5.Checked = True Then EmulatorConfig.WriteLine("-os7 C:\NoDelay.rom")

        ' CheckBox31 has two modes, told apart by its Text. "Save state" writes -autosnap.
        ' "Snapshot" writes -snap with the path C:\Temp\ followed by BootDrive and "X", which is
        ' the same file MoveUserSnap copies a chosen snapshot to.
        If CheckBox31.Checked = True And CheckBox31.Text = "Save state" Then EmulatorConfig.WriteLine("-autosnap 1")
        If CheckBox31.Checked = True And CheckBox31.Text = "Snapshot" Then EmulatorConfig.WriteLine("-snap C:\Temp\" & BootDrive & "X")

        ' Mid(name, Len - 2, 3) takes the last three characters. For example, "Game.ddp" has
        ' length 8, so the copy starts at position 6 and gives "ddp". The staged file is then
        ' C:\Temp\DDP1.ddp, matching what the load routines create.
        If DDP1 <> "" Then EmulatorConfig.WriteLine("-tapea C:\Temp\DDP1." & Mid(DDP1, (Len(DDP1) - 2), 3))
        If DDP2 <> "" Then EmulatorConfig.WriteLine("-tapeb C:\Temp\DDP2." & Mid(DDP2, (Len(DDP2) - 2), 3))
        If DDP3 <> "" Then EmulatorConfig.WriteLine("-tapec C:\Temp\DDP3." & Mid(DDP3, (Len(DDP3) - 2), 3))
        If DDP4 <> "" Then EmulatorConfig.WriteLine("-taped C:\Temp\DDP4." & Mid(DDP4, (Len(DDP4) - 2), 3))
        '' LDRIVE1-4, D-G assignments
        DriveCount = "x"
        ' DriveCount starts at "x" and each present LDrive advances it before its line is written.
        ' Letters are therefore handed out in order among the drives that are present: if only
        ' LDrive3 is set, it gets "-da".
        If LDrive1 <> "" Then
            DriveCounter()

            EmulatorConfig.WriteLine("-d" & DriveCount & " C:\Temp\LDrive1." & Mid(LDrive1, (Len(LDrive1) - 2), 3))
        End If
        If LDrive2 <> "" Then
            DriveCounter()

            EmulatorConfig.WriteLine("-d" & DriveCount & " C:\Temp\LDrive2." & Mid(LDrive2, (Len(LDrive2) - 2), 3))
        End If
        If LDrive3 <> "" Then
            DriveCounter()

            EmulatorConfig.WriteLine("-d" & DriveCount & " C:\Temp\LDrive3." & Mid(LDrive3, (Len(LDrive3) - 2), 3))
        End If
        If LDrive4 <> "" Then
            DriveCounter()

            EmulatorConfig.WriteLine("-d" & DriveCount & " C:\Temp\LDrive4." & Mid(LDrive4, (Len(LDrive4) - 2), 3))
        End If


        EmulatorConfig.Close()

        ' Images are copied into Temp only after the option file has been closed. Each destination
        ' is free because Temp was emptied at the start.
        If Cartridge <> "" Then LoadCartridge()
        If LDrive1 <> "" Then LoadLDRIVE1()
        If LDrive2 <> "" Then LoadLDRIVE2()
        If LDrive3 <> "" Then LoadLDRIVE3()
        If LDrive4 <> "" Then LoadLDRIVE4()
        If DDP1 <> "" Then LoadDDP1()
        If DDP2 <> "" Then LoadDDP2()
        If DDP3 <> "" Then LoadDDP3()
        If DDP4 <> "" Then LoadDDP4()
        ' When Button2 is gray, all snapshot handling is skipped.
        If Button2.BackColor = Color.Gray Then
            ''No files found Bypassing User snapshot.
        Else
            If Me.CheckBox31.Checked = True And Me.CheckBox31.Text = "Save state" Then
                MoveSnapshot()
            End If
            ' LoadSnapShot is cleared before the dialog opens, so MoveUserSnap can only act on a
            ' value set during this launch.
            LoadSnapShot = ""
            If Me.CheckBox31.Checked = True And Me.CheckBox31.Text = "Snapshot" Then
                BoxSapshots.ShowDialog()
            End If

            If Me.CheckBox31.Checked = True And Me.CheckBox31.Text = "Snapshot" And LoadSnapShot <> "" Then
                MoveUserSnap()

            End If
        End If
        ' Pending UI messages are processed before the form hides and the UI thread blocks on the
        ' process.
        Application.DoEvents()

        Me.Hide()

        ' cmd runs the batch file from MyAppPath with a hidden window. WaitForExit then blocks
        ' until DOSBox and the emulator have finished.
        Dim PS As New System.Diagnostics.ProcessStartInfo
        PS.WorkingDirectory = MyAppPath
        ' A .Bat runs through the command interpreter, as Windows itself starts one.
        PS.FileName = "cmd.exe"
        PS.Arguments = "/c DosRun.Bat"
        PS.WindowStyle = ProcessWindowStyle.Hidden
        Dim PROC As Process = System.Diagnostics.Process.Start(PS)
        PROC.WaitForExit()

        Me.Show()

        '' load back to cartridge root or return to listbox greeting

        CountShot = 0
        ' CountShot is reset so the numbering searches in CopyShot and CopyUserSnapShot start from
        ' 000 for this run. CopyAllShots runs while the staged images are still in Temp.
        CopyAllShots()
        ' With CheckBox13 checked, the snapshot option is turned off after each run instead of
        ' staying on.
        If CheckBox13.Checked = True Then Me.CheckBox31.Checked = False


        ' With CheckBox10 checked, the images stay in Temp and are not moved back. The cartridge
        ' selection and file list are also left unchanged.
        If CheckBox10.Checked = True Then
        Else

            ' The emulator may have written to the staged image, so it is moved back over the
            ' original in RomPath. The HeaderSlot values here step by three per drive and must match
            ' the ones used when the drive was loaded.
            If LDrive1 <> Nothing Then
                FileSource = MyAppPath & "\Temp\LDRIVE1." & Mid(LDrive1, (Len(LDrive1) - 2), 3)
                FileDest = RomPath & LDrive1
                CopyBack()
                HeaderSlot = 1
                WPcheckBack()
            End If
            If LDrive2 <> Nothing Then
                FileSource = MyAppPath & "\Temp\LDRIVE2." & Mid(LDrive2, (Len(LDrive2) - 2), 3)
                FileDest = RomPath & LDrive2
                CopyBack()
                HeaderSlot = 4
                WPcheckBack()
            End If
            If LDrive3 <> Nothing Then
                FileSource = MyAppPath & "\Temp\LDRIVE3." & Mid(LDrive3, (Len(LDrive3) - 2), 3)
                FileDest = RomPath & LDrive3
                CopyBack()
                HeaderSlot = 7
                WPcheckBack()
            End If
            If LDrive4 <> Nothing Then
                FileSource = MyAppPath & "\Temp\LDRIVE4." & Mid(LDrive4, (Len(LDrive4) - 2), 3)
                FileDest = RomPath & LDrive4
                CopyBack()
                HeaderSlot = 10
                WPcheckBack()
            End If
            If DDP1 <> Nothing Then
                FileSource = MyAppPath & "\Temp\DDP1." & Mid(DDP1, (Len(DDP1) - 2), 3)
                FileDest = RomPath & DDP1
                CopyBack()
                HeaderSlot = 13
                WPcheckBack()
            End If
            If DDP2 <> Nothing Then
                FileSource = MyAppPath & "\Temp\DDP2." & Mid(DDP2, (Len(DDP2) - 2), 3)
                FileDest = RomPath & DDP2
                CopyBack()
                HeaderSlot = 16
                WPcheckBack()
            End If
            If DDP3 <> Nothing Then
                FileSource = MyAppPath & "\Temp\DDP3." & Mid(DDP3, (Len(DDP3) - 2), 3)
                FileDest = RomPath & DDP3
                CopyBack()
                HeaderSlot = 19
                WPcheckBack()
            End If
            If DDP4 <> Nothing Then
                FileSource = MyAppPath & "\Temp\DDP4." & Mid(DDP4, (Len(DDP4) - 2), 3)
                FileDest = RomPath & DDP4
                CopyBack()
                HeaderSlot = 22
                WPcheckBack()
            End If
            ' The cartridge was only copied into Temp, so nothing is moved back for it. ScrollSkip
            ' is held at 1 only around the GetFileList call. ScreenShot is set to the cartridge
            ' name with ".b00" appended, which is the file NewScreenshot reads from RomPath.
            If Cartridge <> Nothing Then
                ScreenShot = Cartridge & ".b00"
                ClearEvtenoOut()
                ListBox1.ClearSelected()
                ScrollSkip = 1
                GetFileList()
                ScrollSkip = 0

            End If
            Cartridge = ""
            Me.Refresh()
            Me.Invalidate()
        End If

        ''process prints
        If System.IO.File.Exists(MyAppPath & "\Printer\evteno.txt") = True Then RenamePrints()
        ' Exit Sub keeps a normal run from falling through into the error handler below.
        Exit Sub


' The form is shown again first, because an error may have occurred while it was hidden.
ErrMsg:
        Me.Show()
        MessageBox.Show("This program has encountered an error in the launch routine. Error # " & Err.Number)
    End Sub
    ''' <summary>
    ''' Gives the emulator's printer file a numbered name, keeping the lowest unused number. An
    ''' empty print is deleted, and otherwise the file may be opened.
    ''' </summary>
    Sub RenamePrints()

        Dim printFile As String

        Dim num As Integer

        Dim PrintNum As String

        Do

            PrintNum = num

            ' The two padding steps run in sequence, so one digit grows to three. For example, 7
            ' becomes "07" and then "007", 12 becomes "012", and 123 is left as it is.
            If Len(PrintNum) = 1 Then PrintNum = "0" & PrintNum

            If Len(PrintNum) = 2 Then PrintNum = "0" & PrintNum

            printFile = "Printer Output-" & PrintNum & ".wri"
            ' num starts at 0 and rises until a free name is found. For example, if "Printer
            ' Output-000.wri" already exists, the print is named "Printer Output-001.wri".
            If System.IO.File.Exists(MyAppPath & "\Printer\" & printFile) = False Then Exit Do


            num = num + 1


        Loop

        ''Rename and move printout
        My.Computer.FileSystem.RenameFile(MyAppPath & "\Printer\evteno.txt", printFile)


        ' RenameFile keeps the file in the Printer folder under its new name. A zero-length file
        ' means the run printed nothing, so it is removed.
        If FileLen(MyAppPath & "\Printer\" & printFile) = 0 Then
            IO.File.Delete(MyAppPath & "\Printer\" & printFile)


        Else
            ' Process.Start on a document path opens it with whatever application Windows has
            ' registered for ".wri".
            If CheckBox29.Checked = True Then Process.Start(MyAppPath & "\Printer\" & printFile)
        End If


    End Sub
    ''' <summary>
    ''' Goes through every file left in Temp and sends each one to a copy routine based on the first
    ''' letter of its extension. FileNoPath is how the file name is handed to those routines.
    ''' </summary>
    Sub CopyAllShots()

        FileNoPath = ""
        Dim index As Integer
        Dim charLtr, FileName As String

        ' FileNoPath is built one character at a time from the end of the path back to the last
        ' "\" or "/", so it has to be empty before each file.
        For Each FileName In My.Computer.FileSystem.GetFiles(MyAppPath & "\Temp\")

            index = Len(FileName)
            
            Do
                ' Stepping backwards from the last character collects the bare file name. For
                ' example, "...\Temp\CART.B00" yields "CART.B00".
                charLtr = Mid(FileName, index, 1)
                If charLtr Like "[\/]" Then Exit Do
                FileNoPath = charLtr & FileNoPath
                index = index - 1
            Loop

        
            ' The character at Len - 2 is the first letter of a three-character extension. In
            ' "CART.B00" (length 8) it is position 6, which is "B", so the file is copied as a
            ' screenshot. The test is case-sensitive, and files with any other letter stay in
            ' Temp.
            If Mid(FileNoPath, Len(FileNoPath) - 2, 1) = "B" Then CopyShot()

            If Mid(FileNoPath, Len(FileNoPath) - 2, 1) = "S" And CheckBox31.Checked = True And CheckBox31.Text = "Save state" Then CopySnapShot()
            If Mid(FileNoPath, Len(FileNoPath) - 2, 1) = "S" And CheckBox31.Checked = True And CheckBox31.Text = "Snapshot" Then CopyUserSnapShot()
           
            FileNoPath = ""
        Next

        
    End Sub
    ''' <summary>
    ''' Copies the current Temp file into Screenshots under the first free name made from BootItem,
    ''' a dash and a three-digit number, with a .png extension.
    ''' </summary>
    Sub CopyShot()
        Dim ScreenNum As String
        Dim newFileName As String
        Do
            ScreenNum = CountShot

            If Len(ScreenNum) = 1 Then ScreenNum = "0" & ScreenNum

            If Len(ScreenNum) = 2 Then ScreenNum = "0" & ScreenNum


            newFileName = BootItem & "-" & ScreenNum & ".png"
            If System.IO.File.Exists(MyAppPath & "\Screenshots\" & newFileName) = False Then Exit Do


            ' CountShot is shared with CopyUserSnapShot and is not reset between files. Later
            ' files in the same run therefore continue from the last number found instead of
            ' searching again from 000.
            CountShot = CountShot + 1


        Loop
        System.IO.File.Copy(MyAppPath & "\Temp\" & FileNoPath, MyAppPath & "\Screenshots\" & newFileName)

    End Sub
    ''' <summary>
    ''' File.Copy would throw if the .STATE file were still there, which is why it is deleted before
    ''' the new one is copied in.
    ''' </summary>
    Sub CopySnapShot()
        Dim SnapshotBoot As String
        ' Each BootItem has a single .STATE file, replaced on every run.
        If System.IO.File.Exists(MyAppPath & "\Snapshots\" & BootItem & ".STATE") = True Then IO.File.Delete(MyAppPath & "\Snapshots\" & BootItem & ".STATE")
        SnapshotBoot = MyAppPath & "\Temp\" & FileNoPath
        System.IO.File.Copy(SnapshotBoot, MyAppPath & "\Snapshots\" & BootItem & ".STATE")

    End Sub
    ''' <summary>
    ''' Works like CopyShot, but stores the file in Snapshots under the name BootItem, dot,
    ''' three-digit number, ".SNP". For example, if NNN 000 is already taken, the next file gets
    ''' 001.
    ''' </summary>
    Sub CopyUserSnapShot()
        Dim ScreenNum As String
        Dim newFileName As String
        Do
            ScreenNum = CountShot

            If Len(ScreenNum) = 1 Then ScreenNum = "0" & ScreenNum

            If Len(ScreenNum) = 2 Then ScreenNum = "0" & ScreenNum


            newFileName = BootItem & "." & ScreenNum & ".SNP"
            If System.IO.File.Exists(MyAppPath & "\Snapshots\" & newFileName) = False Then Exit Do


            CountShot = CountShot + 1


        Loop
        System.IO.File.Copy(MyAppPath & "\Temp\" & FileNoPath, MyAppPath & "\Snapshots\" & newFileName)

    End Sub

    ''' <summary>
    ''' Copies the boot item's saved .STATE file into Temp as BootDrive followed by ".SNP", for use
    ''' in "Save state" mode. If no .STATE file exists, nothing is staged.
    ''' </summary>
    Sub MoveSnapshot()
        ''move snapshot to start file from main program
      
        If System.IO.File.Exists(MyAppPath & "\Snapshots\" & BootItem & ".STATE") Then System.IO.File.Copy(MyAppPath & "\Snapshots\" & BootItem & ".STATE", MyAppPath & "\Temp\" & BootDrive & ".SNP")

    End Sub
    ''' <summary>
    ''' Copies the snapshot chosen in the dialog to Temp under BootDrive followed by "X". That is
    ''' the same path given to the emulator through -snap.
    ''' </summary>
    Sub MoveUserSnap()
        If System.IO.File.Exists(MyAppPath & "\Snapshots\" & LoadSnapShot) Then System.IO.File.Copy(MyAppPath & "\Snapshots\" & LoadSnapShot, MyAppPath & "\Temp\" & BootDrive & "X")

    End Sub
    ''' <summary>
    ''' Removes the stored joystick data so the emulator finds no ADAMEM.JOY file when it starts.
    ''' </summary>
    Sub calibrate()
        ''delete ADAMEM.JOY file for calibration
        If System.IO.File.Exists(MyAppPath & "\Adamem\ADAMEM.JOY") = True Then IO.File.Delete(MyAppPath & "\Adamem\ADAMEM.JOY")
    End Sub

    ''' <summary>
    ''' Moves DriveCount one step through the sequence x, a, b, c, d. Once it reaches "d" it stays
    ''' there, so a fifth call would give "d" again.
    ''' </summary>
    Sub DriveCounter()
        If DriveCount = "x" Then
            DriveCount = "a"
        ElseIf DriveCount = "a" Then
            DriveCount = "b"
        ElseIf DriveCount = "b" Then
            DriveCount = "c"
        ElseIf DriveCount = "c" Then
            DriveCount = "d"
            
        End If
    End Sub
    ''' <summary>
    ''' Shows the image named by ScreenShot, found under RomPath, in PictureBox6. If the file cannot
    ''' be opened or decoded, a message is shown and the previous image stays.
    ''' </summary>
    Sub NewScreenshot()

        Try
            Dim ImageData As Byte()
            Dim FileStream As System.IO.FileStream = Nothing
            ' The whole file is read into memory and the stream is closed before the image is
            ' built, so the image file is not held open. The memory stream stays with the image,
            ' which reads from it for as long as it lives.
            FileStream = System.IO.File.Open(RomPath & ScreenShot, IO.FileMode.Open, IO.FileAccess.Read)
            ReDim ImageData(FileStream.Length)
            FileStream.Read(ImageData, 0, Convert.ToInt32(FileStream.Length))
            FileStream.Close()
            Dim MyImage As New System.IO.MemoryStream(ImageData)
            PictureBox6.Image = System.Drawing.Image.FromStream(MyImage)

        Catch ioex As IO.IOException
            MessageBox.Show(ioex.Message, "Error Opening Image")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Image")
        End Try
    End Sub
    ''' <summary>
    ''' Moves a staged file back to FileDest. File.Move fails if the destination already exists, so
    ''' any existing file there is deleted first.
    ''' </summary>
    Sub CopyBack()
        If System.IO.File.Exists(FileDest) = True Then
            IO.File.Delete(FileDest)
        End If
        File.Move(FileSource, FileDest)
    End Sub
    ''' <summary>
    ''' Stages the cartridge as CART. plus the last three characters of its name. Unlike the drive
    ''' loaders, it does no write-protect check.
    ''' </summary>
    Sub LoadCartridge()
        FileSource = RomPath & Cartridge
        FileDest = MyAppPath & "\Temp\CART." & Mid(Cartridge, (Len(Cartridge) - 2), 3)
        File.Copy(FileSource, FileDest)
    End Sub
    ''' <summary>
    ''' Each drive loader copies its image into Temp and then calls WPcheck with its own HeaderSlot
    ''' value: 1, 4 or 7 here. These values match the ones LaunchEvteno uses before WPcheckBack.
    ''' </summary>
    Sub LoadLDRIVE1()
        FileSource = RomPath & LDrive1
        FileDest = MyAppPath & "\Temp\LDRIVE1." & Mid(LDrive1, (Len(LDrive1) - 2), 3)
        File.Copy(FileSource, FileDest)
        HeaderSlot = 1
        WPcheck()
    End Sub
    Sub LoadLDRIVE2()
        FileSource = RomPath & LDrive2
        FileDest = MyAppPath & "\Temp\LDRIVE2." & Mid(LDrive2, (Len(LDrive2) - 2), 3)
        File.Copy(FileSource, FileDest)
        HeaderSlot = 4
        WPcheck()
    End Sub
    Sub LoadLDRIVE3()
        FileSource = RomPath & LDrive3
        FileDest = MyAppPath & "\Temp\LDRIVE3." & Mid(LDrive3, (Len(LDrive3) - 2), 3)
        File.Copy(FileSource, FileDest)
        HeaderSlot = 7
        WPcheck()
    End Sub



End Class
