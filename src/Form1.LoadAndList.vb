' Loads saved settings into the form's controls at startup, keeps slider labels and pictures in
' step with user changes, animates media pictures moving into a drive before a launch, and builds
' the file list in ListBox1. Form1_Load reads Vadam-Settings.ini line by line in a fixed order, so
' each control depends on its line position, and then calls GetFileList. GetFileList scans
' RomPath, splits each path into a name and an extension, and hands the file to one category
' routine, which adds a formatted entry and, once per category, a header line. The animation
' routines share form-level position and size fields (MoveX, MoveY, Move2X, Move2Y, PW, PH), step
' them by TrackBar11's value and repaint on each step.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paths are set first because every later file access builds on MyAppPath. The settings are
    ''' applied next, then the theme and intro text are loaded, and the ROM list is built last so it
    ''' uses the RomPath read from the file.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CurDir is the current working directory. The settings, Roms, Evteno Pics and desc folders
        ' are all looked up under it.
        MyAppPath = CurDir()        'The path the application runs from
        RomPath = CurDir() & "\Roms\"
        desk = 0 : wall = 0
        BGFile = MyAppPath & "/Evteno Pics/BG.BMP"
        PicYStart = 15
        ' CheckBox12 still holds its designer state here, because the value from the settings file
        ' is only applied further down.
        If CheckBox12.Checked = True Then
            Label47.Visible = False
        End If
        RichTextBox3.Left = 0
        RichTextBox3.Width = 1017
        RichTextBox3.Top = 35
        RichTextBox3.Height = 719

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''' LOAD SAVED SETTINGS ''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If File.Exists(MyAppPath & "\Vadam-Settings.ini") = False Then
            ' When there is no settings file, the combo boxes get defaults and Default.ini is
            ' copied in as the new settings file. CopyFile throws if Default.ini is missing too.
            ComboBox2.SelectedItem = "normal3x" : ComboBox3.SelectedItem = "surface"
            My.Computer.FileSystem.CopyFile(MyAppPath & "\Default.ini", MyAppPath & "\Vadam-Settings.ini")
        End If
        Dim iniLine As String
        ' The file is positional: each ReadLine feeds one control, and lines read into iniLine are
        ' skipped. Adding or removing a read shifts every later setting onto the wrong control. A
        ' line that doesn't convert to the control's type, or a value outside a TrackBar or
        ' NumericUpDown range, throws out of Form1_Load, and Using still closes the reader.
        Using MYFILE As New System.IO.StreamReader(MyAppPath & "\Vadam-Settings.ini")
        iniLine = MYFILE.ReadLine 'Read line 1
        ' Setting a NumericUpDown's Value to a different number raises ValueChanged, so
        ' NumericUpDown1_ValueChanged_1 already runs during loading.
        NumericUpDown1.Value = MYFILE.ReadLine 'Read line 2
        NumericUpDown2.Value = MYFILE.ReadLine 'Read line 3
        TrackBar3.Value = MYFILE.ReadLine 'Read line 4
        Label14.Text = TrackBar3.Value
        TrackBar4.Value = MYFILE.ReadLine 'Read line 5
        Label15.Text = TrackBar4.Value
        ' The labels show 201 minus the slider value, so the scale reads backwards: a value of 1
        ' shows 200 and a value of 200 shows 1.
        Label14.Text = 201 - TrackBar3.Value
        Label15.Text = 201 - TrackBar4.Value
        TrackBar11.Value = MYFILE.ReadLine 'Read line 6
        Label4.Text = TrackBar11.Value
        iniLine = MYFILE.ReadLine 'Read line 7
        iniLine = MYFILE.ReadLine 'Read line 8
        TrackBar2.Value = MYFILE.ReadLine 'Read line 9
        ' Each memory step is 64K, so a value of 4 shows 256K.
        Label11.Text = (TrackBar2.Value * 64) & "K"
        iniLine = MYFILE.ReadLine 'Read line 10
        iniLine = MYFILE.ReadLine 'Read line 11
        TrackBar1.Value = MYFILE.ReadLine 'Read line 12
        ' Setting TrackBar.Value in code does not raise Scroll, so the handler is called directly
        ' to update the picture and the speed label.
        Call TrackBar1_Scroll(1, e)  'sets speed and image
        iniLine = MYFILE.ReadLine 'Read line 13
        iniLine = MYFILE.ReadLine 'Read line 14
        ' Each line is converted from text to Boolean. Radio buttons that share a container
        ' uncheck each other, so among those, the last one read as True stays checked.
        RadioButton5.Checked = MYFILE.ReadLine 'Read line 15
        RadioButton1.Checked = MYFILE.ReadLine
        RadioButton3.Checked = MYFILE.ReadLine
        RadioButton13.Checked = MYFILE.ReadLine
        RadioButton4.Checked = MYFILE.ReadLine
        RadioButton14.Checked = MYFILE.ReadLine
        RadioButton2.Checked = MYFILE.ReadLine 'Read line 21
        CheckBox21.Checked = MYFILE.ReadLine
        CheckBox20.Checked = MYFILE.ReadLine
        CheckBox18.Checked = MYFILE.ReadLine
        CheckBox19.Checked = MYFILE.ReadLine 'Read line 25
        TrackBar5.Value = MYFILE.ReadLine
        Label35.Text = TrackBar5.Value
        CheckBox26.Checked = MYFILE.ReadLine
        CheckBox22.Checked = MYFILE.ReadLine
        CheckBox23.Checked = MYFILE.ReadLine
        CheckBox24.Checked = MYFILE.ReadLine 'Read line 30
        CheckBox25.Checked = MYFILE.ReadLine
        iniLine = MYFILE.ReadLine 'Read line 32
        iniLine = MYFILE.ReadLine 'Read line 33
        CheckBox14.Checked = MYFILE.ReadLine 'Read line 34
        CheckBox15.Checked = MYFILE.ReadLine
        CheckBox16.Checked = MYFILE.ReadLine
        CheckBox17.Checked = MYFILE.ReadLine 'Read line 37
        CheckBox27.Checked = MYFILE.ReadLine
        CheckBox3.Checked = MYFILE.ReadLine
        CheckBox28.Checked = MYFILE.ReadLine
        NumericUpDown4.Value = MYFILE.ReadLine
        RadioButton6.Checked = MYFILE.ReadLine 'Read line 42
        RadioButton7.Checked = MYFILE.ReadLine
        iniLine = MYFILE.ReadLine 'Read line 44
        iniLine = MYFILE.ReadLine 'Read line 45
        RadioButton12.Checked = MYFILE.ReadLine 'Read line 46
        RadioButton8.Checked = MYFILE.ReadLine 'Read line 47
        iniLine = MYFILE.ReadLine 'Read line 48
        iniLine = MYFILE.ReadLine 'Read line 49
        TrackBar7.Value = MYFILE.ReadLine
        Label43.Text = TrackBar7.Value
        TrackBar6.Value = MYFILE.ReadLine
        Label49.Text = TrackBar6.Value
        TrackBar8.Value = MYFILE.ReadLine
        Label50.Text = TrackBar8.Value
        TrackBar9.Value = MYFILE.ReadLine
        Label52.Text = TrackBar9.Value
        TrackBar10.Value = MYFILE.ReadLine
        Label55.Text = TrackBar10.Value
        iniLine = MYFILE.ReadLine 'Read line 55
        iniLine = MYFILE.ReadLine 'Read line 56
        CheckBox5.Checked = MYFILE.ReadLine 'Read line 57
        CheckBox11.Checked = MYFILE.ReadLine 'Read line 58
        CheckBox6.Checked = MYFILE.ReadLine
        CheckBox10.Checked = MYFILE.ReadLine
        CheckBox32.Checked = MYFILE.ReadLine
        CheckBox12.Checked = MYFILE.ReadLine
        CheckBox13.Checked = MYFILE.ReadLine
        CheckBox8.Checked = MYFILE.ReadLine
        ComboBox2.SelectedItem = MYFILE.ReadLine
        ComboBox3.SelectedItem = MYFILE.ReadLine
        CheckBox33.Checked = MYFILE.ReadLine
        CheckBox29.Checked = MYFILE.ReadLine
        Theme = MYFILE.ReadLine
        ' Theme values below 6 pick a bundled wallpaper, for example WALL2.BMP for 2; any other
        ' value leaves BGFile empty.
        If Theme < 6 Then
            BGFile = MyAppPath & "/Evteno Pics/WALL" & Theme & ".BMP"
        Else : BGFile = ""
        End If
        desk = MYFILE.ReadLine 'Read line 70
        wall = MYFILE.ReadLine 'Read line 71
        ' LoadTheme runs while BGFile still holds the path derived from Theme. The last line read
        ' in this block then replaces BGFile.
        Call LoadTheme()
        Panel3.BackColor = Color.Silver : Label8.BackColor = Color.Silver : Label9.BackColor = Color.Silver
        RichTextBox1.Text = ""
        RichTextBox1.LoadFile(MyAppPath & "/Evteno Pics/P1.rtf")
        RomPath = MYFILE.ReadLine 'Read line 72
        ' Comparing a String with Nothing is also true for an empty string, so a blank line and
        ' the end of the file both fall back to RomDefault.
        If RomPath = Nothing Then
            RomPath = RomDefault
        End If
        RomBrowse = MYFILE.ReadLine
        If RomBrowse = Nothing Then
            RomBrowse = RomDefault
        End If
        BGFile = MYFILE.ReadLine
        End Using               'Close the reader, also when a line above throws

        ' CheckBox31's caption follows the value of CheckBox32 that was just loaded.
        If CheckBox32.Checked = True Then
            CheckBox31.Text = "Snapshot"
        Else
            CheckBox31.Text = "Save state"
        End If

        ' Called last so that the list uses the RomPath and the filter check boxes read above.
        GetFileList()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Invalidate only queues a repaint, so DrawIt is set first and is already in place when
        ' that paint runs.
        DrawIt = 1
        Me.Invalidate()
    End Sub

    Private Sub NumericUpDown1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        DrawIt = 1
        ' When DriveTrigger is 1, changing this value also calls ClearEvtenoOut before the
        ' repaint.
        If DriveTrigger = 1 Then
            ClearEvtenoOut()
        End If
        Me.Invalidate()
    End Sub

    Private Sub RadioButton5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Me.Invalidate()
    End Sub

    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Returns at once while CheckBox1 is checked, because that state shows its own picture and
    ''' text (see CheckBox1_CheckedChanged).
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''' IF AUTO SPEED IS UNCHECKED, CHANGE THE IMAGE AND SPEED LABEL ''''''''''
        ''''''''''''''''''''''••••••••••••••••''''''''''''''''''''''''''''''''''''''
        ''''' BY CHANGING THE POSITION OF THE SPEED TRACKBAR ''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If CheckBox1.Checked = True Then Exit Sub
        ' The top two bands load the same picture, so every value of 61 or more shows Z803, 41 to
        ' 60 shows Z802, and every value of 40 or less shows Z801.
        If TrackBar1.Value > 80 Then
            PictureBox1.Load(MyAppPath & "/Evteno Pics/Z803.jpg")
        End If
        If TrackBar1.Value > 60 And TrackBar1.Value < 81 Then
            PictureBox1.Load(MyAppPath & "/Evteno Pics/Z803.jpg")
        End If
        If TrackBar1.Value > 40 And TrackBar1.Value < 61 Then
            PictureBox1.Load(MyAppPath & "/Evteno Pics/Z802.jpg")
        End If
        If TrackBar1.Value > 20 And TrackBar1.Value < 41 Then
            PictureBox1.Load(MyAppPath & "/Evteno Pics/Z801.jpg")
        End If
        If TrackBar1.Value < 21 Then
            PictureBox1.Load(MyAppPath & "/Evteno Pics/Z801.jpg")
        End If
        ' The speed shown is the slider value times 0.04; for example, 50 loads Z802 and shows 2
        ' MHZ.
        Label6.Text = "          " & TrackBar1.Value * 0.04 & " MHZ"
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''' CHANGE MEMORY LABEL CAPACITY '''''''''''''''''''''''''
        ''''''''''''''''''''''••••••••••••••••''''''''''''''''''''''''''''''''''''''
        '''''''''''' BY CHANGING THE VALUE OF THE MEMORY TRACKBAR ''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Label11.Text = (TrackBar2.Value * 64) & "K"
    End Sub

    ''' <summary>
    ''' Checking the box shows the unrestricted picture and red text. Unchecking it calls
    ''' TrackBar1_Scroll, which now passes its CheckBox1 test, and then restores the gold color.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''' IF UNLIMITED SPEED CHECKBOX IS CHECKED, CHANGE THE IMAGE AND SPEED ''''
        ''''''''''''''''''''''••••••••••••••••'''''''''''''''''''''''''''''''''''''
        '''''''''' TO INDICATE THAT THE SPEED IS SET TO UNLIMITED ''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If CheckBox1.Checked = True Then
            PictureBox1.Load(MyAppPath & "/Evteno Pics/Z805.jpg")
            Label6.Text = "Unrestricted Speed"
            Label6.ForeColor = Color.Red
        End If
        If CheckBox1.Checked = False Then
            Call TrackBar1_Scroll(1, e)
            Label6.ForeColor = Color.Gold
        End If
    End Sub

    ''' <summary>
    ''' Uses the same reversed scale as at load: a slider value of 150 shows 51.
    ''' </summary>
    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''' CHANGE THE SEEK LABEL CAPACITY BY CHANGING THE VALUE '''''''''''
        ''''''''''''''''''''''••••••••••••••••'''''''''''''''''''''''''''''''''''''
        ''''''''''''' OF THE SEEK TRACKBAR BY MOUSE OR KEYBOARD '''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Label14.Text = 201 - TrackBar3.Value
    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''' CHANGE THE FORMAT LABEL CAPACITY BY CHANGING THE VALUE '''''''''
        ''''''''''''''''''''''••••••••••••••••'''''''''''''''''''''''''''''''''''''
        ''''''''''' OF THE FORMAT TRACKBAR BY MOUSE OR KEYBOARD ''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Label15.Text = 201 - TrackBar4.Value
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A cartridge with no Cartridge value does nothing. A cartridge runs LoadCart, which
        ' launches at the end of its animation, and any other media launches at once.
        If MediaType = "Cartridge.BMP" And Cartridge = "" Then
            Exit Sub
        ElseIf MediaType = "Cartridge.BMP" Then
            Call LoadCart()
        Else : Call LaunchEvteno()
        End If
    End Sub
    ''' <summary>
    ''' Slides PictureBox7 right, lifts it while PictureBox3 rises with it, then lowers and shrinks
    ''' PictureBox3, and finally enables the boot button and launches. The loops run on the UI
    ''' thread, so Refresh paints each frame at once; Invalidate alone would only queue the paint
    ''' until the loop ends. StepSize comes from TrackBar11 and must be above zero, or the loops
    ''' never end.
    ''' </summary>
    Sub LoadCart()
        ' With CheckBox8 checked the animation is skipped, but the boot button is still enabled
        ' and the launch still happens.
        If CheckBox8.Checked = True Then
            Call EnableBootButton()
            Call LaunchEvteno()
            Exit Sub
        End If
        Dim SlotShown As Integer = 0
        Dim StepSize As Integer = TrackBar11.Value
        PW = 67 : PH = 78
        Dim PictureSize As New Point(PW, PH)
        PictureBox7.Size = PictureSize : PictureBox3.Size = PictureSize
        MoveX = 429 : MoveY = 15
        ' Move2X and Move2Y start 8 pixels right of and 300 pixels below MoveX and MoveY, and the
        ' first two loops keep that gap.
        Move2X = 437 : Move2Y = 315
NextMoveCart:
        MoveX = MoveX + StepSize
        Move2X = Move2X + StepSize
        Dim PictureLoc As New Point(MoveX, MoveY)
        PictureBox7.Location = PictureLoc
        PictureBox7.Refresh()
        ' The test comes after the move, so the picture always takes at least one step, even when
        ' it already starts past PicXStart + 258.
        If MoveX < PicXStart + 258 Then GoTo NextMoveCart
NextMoveCart2:
        MoveY = MoveY - StepSize
        Move2Y = Move2Y - StepSize
        ' SlotShown makes PictureBox3 appear only once, on the first step that reaches y 2 or
        ' less.
        If MoveY <= 2 And SlotShown = 0 Then
            PictureBox3.Visible = True
            SlotShown = 1
        End If
        PictureLoc = New Point(MoveX, MoveY)
        Dim PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox7.Location = PictureLoc
        PictureBox7.Refresh()
        PictureBox3.Location = PictureLoc2
        PictureBox3.Refresh()
        ' Worked example with StepSize 5: MoveY runs 15 → -195 in 42 steps, and the second
        ' picture rises from 315 to 105. The next loop then lowers it to 150 in 9 steps while its
        ' height shrinks 78 → 33.
        If MoveY > -195 Then GoTo NextMoveCart2
NextMoveCart3:
        Move2Y = Move2Y + StepSize
        PH = PH - StepSize
        PictureSize = New Point(PW, PH)
        PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox3.Location = PictureLoc2
        PictureBox3.Size = PictureSize
        PictureBox3.Refresh()
        ' Moving down by the same step that the height shrinks by keeps the picture's bottom edge,
        ' Move2Y + PH, at one height.
        If Move2Y < 150 Then GoTo NextMoveCart3
        Call EnableBootButton()
        Me.Refresh()
        Me.Invalidate()
        Call LaunchEvteno()
    End Sub
    ''' <summary>
    ''' Lifts both pictures to DriveDestY, then slides only PictureBox3 along x toward DriveDestX,
    ''' to the right or to the left, and hides it at the end. This routine does not launch; with
    ''' CheckBox8 checked it only hides PictureBox7.
    ''' </summary>
    Sub LoadDDP()
        If CheckBox8.Checked = True Then
            PictureBox7.Visible = False
            Me.Invalidate()
            Exit Sub
        End If
        Dim SlotShown As Integer = 0
        Dim StepSize As Integer = TrackBar11.Value
        PW = 92 : PH = 57
        Dim PictureSize As New Point(PW, PH)
        PictureBox7.Size = PictureSize : PictureBox3.Size = PictureSize
        MoveX = 429 : MoveY = 15
        Move2X = 437 : Move2Y = 315
NextMoveCart2:
        MoveY = MoveY - StepSize
        Move2Y = Move2Y - StepSize
        ' PictureBox3 appears on the first step where MoveY drops below 1, and SlotShown keeps
        ' this from repeating.
        If MoveY < 1 And SlotShown = 0 Then
            PictureBox3.Visible = True
            SlotShown = 1
        End If
        Dim PictureLoc = New Point(MoveX, MoveY)
        Dim PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox7.Location = PictureLoc
        PictureBox7.Refresh()
        PictureBox3.Location = PictureLoc2
        PictureBox3.Refresh()
        ' Each loop stops on the first step that reaches or passes its target. The end point can
        ' therefore overshoot DriveDestX or DriveDestY by up to StepSize - 1 pixels.
        If MoveY > DriveDestY Then GoTo NextMoveCart2
        ' If MoveX is already at or past DriveDestX, the FixX loop steps left instead. FixX always
        ' moves at least one step before it tests. Neither horizontal loop moves PictureBox7.
        If MoveX >= DriveDestX Then GoTo FixX
NextMoveCart3:
        MoveX = MoveX + StepSize
        Move2X = Move2X + StepSize
        PictureLoc = New Point(MoveX, MoveY)
        PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox3.Location = PictureLoc2
        PictureBox3.Refresh()
        If MoveX < DriveDestX Then GoTo NextMoveCart3
        PictureBox3.Visible = False
        Me.Refresh()
        Me.Invalidate()
        Exit Sub
FixX:
        MoveX = MoveX - StepSize
        Move2X = Move2X - StepSize
        PictureLoc = New Point(MoveX, MoveY)
        PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox3.Location = PictureLoc2
        PictureBox3.Refresh()
        If MoveX > DriveDestX Then GoTo FixX
        PictureBox3.Visible = False
        Exit Sub
    End Sub
    ''' <summary>
    ''' Slides PictureBox7 right to DriveDestX and hides it, then lifts both pictures to DriveDestY
    ''' with PictureBox3 shown, and hides PictureBox3 at the end. The size depends on MediaType: 85
    ''' by 88 for Floppy Small.BMP, otherwise 110 by 106.
    ''' </summary>
    Sub LoadFloppy()
        If CheckBox8.Checked = True Then
            PictureBox7.Visible = False : PictureBox7.Enabled = False
            Me.Invalidate()
            Exit Sub
        End If
        Dim SlotShown As Integer = 0
        Dim StepSize As Integer = TrackBar11.Value
        If MediaType = "Floppy Small.BMP" Then
            PW = 85 : PH = 88
        Else
            PW = 110 : PH = 106
        End If
        Dim PictureSize As New Point(PW, PH)
        PictureBox7.Size = PictureSize : PictureBox3.Size = PictureSize
        MoveX = 429 : MoveY = 15
        Move2X = 437 : Move2Y = 315
        Call HideLabels()
NextMoveFloppy:
        MoveX = MoveX + StepSize
        Move2X = Move2X + StepSize
        Dim PictureLoc = New Point(MoveX, MoveY)
        Dim PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox7.Location = PictureLoc
        PictureBox7.Refresh()
        If MoveX < DriveDestX Then GoTo NextMoveFloppy
        ' PictureBox7 is hidden as soon as it reaches DriveDestX. During the rise it is still
        ' moved, but only PictureBox3 is visible once it appears.
        PictureBox7.Visible = False : PictureBox7.Enabled = False
NextMoveFloppy2:
        MoveY = MoveY - StepSize
        Move2Y = Move2Y - StepSize
        ' MoveY starts at 15, so with a step of 2 or more PictureBox3 appears on the first rising
        ' step; with a step of 1 it appears on the second.
        If MoveY < 14 And SlotShown = 0 Then
            PictureBox7.Visible = False : PictureBox7.Enabled = False
            PictureBox3.Visible = True
            SlotShown = 1
        End If
        PictureLoc = New Point(MoveX, MoveY)
        PictureLoc2 = New Point(Move2X, Move2Y)
        PictureBox7.Location = PictureLoc
        PictureBox7.Refresh()
        PictureBox3.Location = PictureLoc2
        PictureBox3.Refresh()
        If MoveY > DriveDestY Then GoTo NextMoveFloppy2
        If MoveX >= DriveDestX Then GoTo NextMoveFloppy3
        GoTo NextMoveFloppy
NextMoveFloppy3:
        PictureBox3.Visible = False
        Me.Refresh()
        Me.Invalidate()
    End Sub
    ''' <summary>
    ''' Rebuilds ListBox1 from the files in RomPath. Each path is split by hand into NameOnly and an
    ''' upper-case Exten, files whose names match the LDrive or DDP names are dropped, and the
    ''' extension picks the category routine that adds the entry. CAT1 to CAT6 record per category
    ''' whether the header and marker are already added in this pass, so they are reset first.
    ''' </summary>
    Sub GetFileList()
        ' Unless ScrollSkip is set, the top visible row is saved here and restored at the end, so
        ' clearing and refilling the list keeps the same view.
        If ScrollSkip = 0 Then
            ScrollPosition = ListBox1.TopIndex
        End If
        Dim NPtrimmed As String = ""
        Dim ADDCHAR As String
        Dim CHARADDED As String
        Dim EXTADDED As Integer = 0
        Dim LabelShow As Integer = 0
        DisableLoadButtons()
        DisableUnknownButtons()
        ' DisableBC runs only when all of TextBox4 to TextBox11 are empty.
        If TextBox4.Text <> "" Or TextBox5.Text <> "" Or TextBox6.Text <> "" Then LabelShow = 1
        If TextBox7.Text <> "" Or TextBox8.Text <> "" Or TextBox9.Text <> "" Then LabelShow = 1
        If TextBox10.Text <> "" Or TextBox11.Text <> "" Then LabelShow = 1
        If LabelShow = 0 Then DisableBC()
        ListBox1.Items.Clear()
        Dim RomNameLen As Integer
        Exten = ""
        CAT1 = 0 : CAT2 = 0 : CAT3 = 0 : CAT4 = 0 : CAT5 = 0 : CAT6 = 0
        ' An error from GetFiles, such as a missing RomPath folder, ends the listing with the
        ' items added so far. Inside the loop the handler is set to NextFile, so an error on one
        ' file jumps past that file.
        On Error GoTo ENDLIST
        Dim RomFileName As String
        Dim File As String
        For Each File In My.Computer.FileSystem.GetFiles(RomPath)
            On Error GoTo NextFile
            RomFileName = File : 'read the file name including path, then strip out just the name and extension
            RomNameLen = Len(RomFileName)
            NameOnly = ""
            Exten = ""
' Scanning runs backwards from the last character. For C:\Roms\game.dsk the dot comes before any
' slash, so Exten becomes DSK, and the name pass then restarts from the end and stops at the
' backslash, giving game.dsk.
REMOVEPATH: 'READ CHARACTERS FROM THE END OF THE FILE NAME AND STOP WHEN A '\' OR '/' IS FOUND TO SEPARATE THE PATH
            ADDCHAR = Mid(RomFileName, RomNameLen, 1)
            ' Like with [\/] matches either a backslash or a forward slash.
            If ADDCHAR Like "[\/]" Then
                Exten = ""
                ' A separator was reached before any dot, so the name has no extension to cut.
                EXTADDED = 1
                RomNameLen = Len(RomFileName)
                GoTo REMOVENAME
            End If
            If ADDCHAR = "." Then GoTo ADDEXTEN : 'PUT THE EXTENSION IN A STRING SO LATER IT CAN BE REMOVED FROM THE NAME
            RomNameLen = RomNameLen - 1
            If RomNameLen = 0 Then
                Exten = ""
                RomNameLen = Len(RomFileName)
                GoTo REMOVENAME
            End If
            GoTo REMOVEPATH
ADDEXTEN:
            ' Takes the characters after the dot: for game.dsk the dot is at position 5, so Mid
            ' copies 3 characters from position 6. A name that ends in a dot gives an empty Exten.
            Exten = Mid(RomFileName, RomNameLen + 1, (Len(RomFileName) - RomNameLen))
            Exten = UCase(Exten)
            RomNameLen = Len(RomFileName)
REMOVENAME: 'NOW COLLECT THE CHARACTERS BACK TO THE LAST '\' OR '/' OF THE FILE NAME
            CHARADDED = Mid(RomFileName, RomNameLen, 1)
            If CHARADDED Like "[\/]" Then GoTo FOUND1
            NameOnly = CHARADDED & NameOnly
            RomNameLen = RomNameLen - 1
            GoTo REMOVENAME
FOUND1:
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '''''' REMOVE THE ITEMS HERE THAT ARE ALREADY ON THE LIST
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            NPtrimmed = NameOnly
            NPtrimmed = UCase(NPtrimmed)
            ' NameOnly still includes its extension here, so files are matched by full name,
            ' ignoring case, against LDrive1 to LDrive4 and DDP1 to DDP4, and matching files are
            ' left off the list.
            If NPtrimmed = UCase(LDrive1) Or NPtrimmed = UCase(LDrive2) Or NPtrimmed = UCase(LDrive3) Or NPtrimmed = UCase(LDrive4) Then GoTo NextFile 'REMOVE LAUNCH
            If NPtrimmed = UCase(DDP1) Or NPtrimmed = UCase(DDP2) Or NPtrimmed = UCase(DDP3) Or NPtrimmed = UCase(DDP4) Then GoTo NextFile 'REMOVE DDP
            ' For game.dsk this keeps 8 - 3 - 1 = 4 characters, which gives game. When a slash was
            ' found before any dot, EXTADDED is 1 and the name is kept whole.
            If EXTADDED = 0 Then NameOnly = Mid(NameOnly, 1, Len(NameOnly) - Len(Exten) - 1) : 'remove the extension from the name
            If Exten = "" Then
                Call UnknownType()
            ElseIf Mid(Exten, 1, Len(Exten) - 1) = "B0" Then
                GoTo NextFile
            ElseIf Exten = "DSK" Or Exten = "DDP" Then
                Call EOSBOOT()
            ElseIf (Exten = "DS2" Or Exten = "DD2") And CheckBox11.Checked = True Then
                Call EOSDATA()
            ElseIf (Exten = "DS2" Or Exten = "DD2") And CheckBox11.Checked = False Then
                Call EOSBOOT()
            ElseIf Exten = "DS3" Or Exten = "DD3" Then
                Call CPMBOOT()
            ElseIf (Exten = "DS4" Or Exten = "DD4") And CheckBox11.Checked = True Then
                Call CPMDATA()
            ElseIf (Exten = "DS4" Or Exten = "DD4") And CheckBox11.Checked = False Then
                Call CPMBOOT()
            ElseIf Exten = "ROM" Then
                Call CARTBOOT()
            Else
                Call UnknownType()
            End If
NextFile:
            ' EXTADDED is reset here for every file, including files skipped by GoTo NextFile or
            ' by an error.
            EXTADDED = 0
        Next File
ENDLIST:
        If ScrollSkip = 0 Then
            ListBox1.TopIndex = ScrollPosition
        End If
    End Sub
    ''' <summary>
    ''' Loads desc\NameOnly.rtf, or clears the box when that file doesn't exist. NameOnly must hold
    ''' the bare name at this point, because the category routines below overwrite it with the
    ''' formatted list text.
    ''' </summary>
    Sub DisplayDescription()
        If File.Exists(MyAppPath & "\desc\" & NameOnly & ".rtf") = False Then
            RichTextBox2.Text = ""
        Else : RichTextBox2.LoadFile(MyAppPath & "\desc\" & NameOnly & ".rtf")
        End If
    End Sub
    ''' <summary>
    ''' Every category routine follows one pattern. It returns if its check box is off, then adds
    ''' the entry with a prefix. The first time, it adds the category header and sets CAT to 1. Some
    ''' routines then add a one-time marker item ending in b and set CAT to 3, so the marker is not
    ''' repeated. Here the xb marker is added only when CheckBox2, CheckBox7 or CheckBox4 is
    ''' checked.
    ''' </summary>
    Sub UnknownType()
        If CheckBox9.Checked = False Then Exit Sub
        ' The entry joins a prefix, four spaces, the name, a long run of spaces, a question mark
        ' and the extension into one string; for game.dsk it ends in ?DSK. NameOnly itself is
        ' replaced by this text.
        NameOnly = "z:dsk" & "    " & NameOnly & "                                                                   ?" & Exten
        ListBox1.Items.Add(NameOnly)
        If CAT6 = 0 Then
            CAT6 = 1
            ListBox1.Items.Add("z:        ------------------Unknown Type--------------------------------")
        End If
        If CAT6 = 1 And (CheckBox2.Checked = True Or CheckBox7.Checked = True Or CheckBox4.Checked = True) Then
            ListBox1.Items.Add("xb") : CAT6 = 3
        End If
    End Sub
    Sub EOSBOOT()
        If CheckBox2.Checked = False Then Exit Sub
        NameOnly = "2:dsk" & "    " & NameOnly & "                                                                   ?" & Exten
        ListBox1.Items.Add(NameOnly)
        ' The header text depends on CheckBox11, but its 1: prefix is the same either way. EOSBOOT
        ' adds no marker, so CAT1 stays at 1.
        If CAT1 = 0 And CheckBox11.Checked = True Then
            CAT1 = 1
            ListBox1.Items.Add("1:        ------------------EOS (Bootable)------------------------------")
        End If
        If CAT1 = 0 And CheckBox11.Checked = False Then
            CAT1 = 1
            ListBox1.Items.Add("1:        ------------------EOS-----------------------------------------")
        End If
    End Sub
    Sub EOSDATA()
        If CheckBox2.Checked = False Then Exit Sub
        NameOnly = "4:dsk" & "    " & NameOnly & "                                                                   ?" & Exten
        ListBox1.Items.Add(NameOnly)
        If CAT2 = 0 Then
            CAT2 = 1
            ListBox1.Items.Add("3:        ------------------EOS (Data Only)-----------------------------")
        End If
        ' CAT2 is always 1 right after the header is added, so the 2b marker follows the header on
        ' the first call.
        If CAT2 = 1 Then
            ListBox1.Items.Add("2b") : CAT2 = 3
        End If
    End Sub
    Sub CPMBOOT()
        If CheckBox7.Checked = False Then Exit Sub
        NameOnly = "6:dsk" & "    " & NameOnly & "                                                                   ?" & Exten
        ListBox1.Items.Add(NameOnly)
        If CAT3 = 0 And CheckBox11.Checked = True Then
            CAT3 = 1
            ListBox1.Items.Add("5:        ------------------CP/M (Bootable)------------------------------")
        End If
        If CAT3 = 0 And CheckBox11.Checked = False Then
            CAT3 = 1
            ListBox1.Items.Add("5:        ------------------CP/M ----------------------------------------")
        End If
        ' The 4b marker is added only when CheckBox2 is also checked.
        If CAT3 = 1 And CheckBox2.Checked = True Then
            ListBox1.Items.Add("4b") : CAT3 = 3
        End If
    End Sub
    Sub CPMDATA()
        If CheckBox7.Checked = False Then Exit Sub
        NameOnly = "8:dsk" & "    " & NameOnly & "                                                                   ?" & Exten
        ListBox1.Items.Add(NameOnly)
        If CAT4 = 0 Then
            CAT4 = 1
            ListBox1.Items.Add("7:        ------------------CP/M (Data Only)------------------------------")
        End If
        If CAT4 = 1 Then
            ListBox1.Items.Add("6b") : CAT4 = 3
        End If
    End Sub
    Sub CARTBOOT()
        If CheckBox4.Checked = False Then Exit Sub
        ' This prefix starts with a lower-case l, while the other routines use a digit or z.
        NameOnly = "l:DSK" & "    " & NameOnly & "                                                                   ?" & Exten
        ListBox1.Items.Add(NameOnly)
        If CAT5 = 0 Then
            CAT5 = 1
            ListBox1.Items.Add("9:        ------------------CARTRIDGE-------------------------------------")
        End If
        ' The 8b marker is added only when CheckBox2 or CheckBox7 is also checked.
        If (CheckBox2.Checked = True Or CheckBox7.Checked = True) And CAT5 = 1 Then
            ListBox1.Items.Add("8b") : CAT5 = 3
        End If
    End Sub
End Class
