Imports Microsoft.VisualBasic
Imports System
Imports System.IO.Ports
Imports System.IO
Imports System.Math
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox

    'MyAppPath
    'Handle Drawing of candy-vid machine
    'Handle Drawing of Drives
    'Handle Drawing of plugged-in controllers
    'Handle Drawing of 6 buttons on the pic that leads to other stuff.
    'PicXStart: 377 = drive width, 1 -> 488 Calc other DDP's
    Public MyAppPath As String
    Public PicXStart As Integer
    Public ClickX As Integer
    Public ClickY As Integer
    Public LDrive1Pos
    Public LDrive2Pos
    Public LDrive3Pos
    Public LDrive4Pos
    Public BGFile As String
    Public desk As Integer
    Public wall As Integer
    ''' <summary>
    ''' Draws back to front (wall, desk, machine, disk units, printer, controllers, disk drives,
    ''' tape drives), so later pictures cover earlier ones. It also sets PicXStart, PrinterLowered and the
    ''' LDrive positions that UnLoadDrives reads, so click tests follow the layout of the last
    ''' paint.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim myBmp As Bitmap
        If wall <> 0 Then
            If BGFile <> "" Then

                myBmp = New Bitmap(BGFile)
                ' DrawImage with three points maps the image to the upper-left, upper-right and
                ' lower-left corners, so it is stretched to 1075 by 300 whatever its own size.
                e.Graphics.DrawImage(myBmp, {New Point(0, 0), New Point(1075, 0), New Point(0, 300)})
                myBmp.Dispose()
            End If
        End If

        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/BG2.BMP")
        If RadioButton8.Checked = True Then myBmp.Dispose() : myBmp = New Bitmap(MyAppPath & "/Evteno Pics/BG1.BMP")
        ' With none of the six controller options chosen, BG2 is used even when RadioButton8 is
        ' checked.
        If RadioButton3.Checked = False And RadioButton4.Checked = False And RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton14.Checked = False And RadioButton13.Checked = False Then myBmp.Dispose() : myBmp = New Bitmap(MyAppPath & "/Evteno Pics/BG2.BMP")
        ' White becomes transparent so whatever was drawn earlier shows through. Every later
        ' picture does the same.
        myBmp.MakeTransparent(Color.White)
        If desk <> 0 Then
            e.Graphics.DrawImage(myBmp, {New Point(0, 0), New Point(1075, 0), New Point(0, 300)})
        End If
        ' Each picture is released once drawn, or here when the desk is not drawn.
        myBmp.Dispose()
        'Changed 10/25/14 for new PC sizes
        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Evteno 0 Tape Drives (No Tape).bmp")
        If NumericUpDown1.Value = 0 Then
            myBmp.Dispose()
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Evteno 0 Tape Drives (No Tape).bmp")
        End If
        If NumericUpDown1.Value = 1 Then
            myBmp.Dispose()
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Evteno 1 Tape Drive (No Tape).bmp")
        End If
        If NumericUpDown1.Value > 1 Then
            myBmp.Dispose()
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Evteno 2 Tape Drives (No Tape).bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        'Use PicXStart to center the image
        Dim PicX As Integer = (Me.Width \ 2) - 188 'Center the box
        Dim PicY As Integer = 100
        Dim PicWidth As Integer = 377
        Dim PicHeight As Integer = 180
        PicXStart = PicX
        Dim UpperLeft As New Point(PicX, PicY)
        Dim UpperRight As New Point(PicX + PicWidth, PicY)
        Dim LowerLeft As New Point(PicX, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
        ' NumericUpDown1 also picked the tape picture above: 0, 1, or 2 for anything over 1.
        ' Values of 3 and 4 add the DDP3 and DDP4 units to the right of the machine.
        If NumericUpDown1.Value < 4 Then GoTo 1
        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/ColecoDDP4.bmp")
        If DDP4 <> "" Then
            myBmp.Dispose()
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/ColecoDDP4-Full.bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        PicWidth = 114
        PicHeight = 107
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        UpperLeft = New Point(PicXStart + 535, 158)
        UpperRight = New Point(PicXStart + 535 + PicWidth, 158)
        LowerLeft = New Point(PicXStart + 535, 158 + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
1:
        If NumericUpDown1.Value < 3 Then GoTo 2
        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/ColecoDDP3.bmp")
        If DDP3 <> "" Then
            myBmp.Dispose()
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/ColecoDDP3-Full.bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen

        PicWidth = 114
        PicHeight = 107
        UpperLeft = New Point(PicXStart + 535, 86)
        UpperRight = New Point(PicXStart + 535 + PicWidth, 86)
        LowerLeft = New Point(PicXStart + 535, 86 + PicHeight)
        'Added 3 DDp meaning DDP3 on top, swapping 3 and 4
        If NumericUpDown1.Value = 3 Then
            UpperLeft = New Point(PicXStart + 535, 158)
            UpperRight = New Point(PicXStart + 535 + PicWidth, 158)
            LowerLeft = New Point(PicXStart + 535, 158 + PicHeight)
        End If
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
2:
        ' PrinterLowered records where the printer was drawn on this paint (1 means lowered to y 150) and
        ' picks which printer click area UnLoadDrives tests. It stays 0 when RadioButton12 hides
        ' the printer.
        PrinterLowered = 0
        If RadioButton12.Checked = True Then
            'Printer removed BG change code
            GoTo 4
        End If
        'PicXStart = the center of the machine
        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Printer.bmp")
        myBmp.MakeTransparent(Color.White)
        PicY = 10
        PicWidth = 237
        PicHeight = 123
        ' With none of the six controller options chosen, the printer drops to y 150 into the
        ' space they would use.
        If RadioButton3.Checked = False And RadioButton4.Checked = False And RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton14.Checked = False And RadioButton13.Checked = False Then
            PicY = 150
            PrinterLowered = 1
        End If
        UpperLeft = New Point(PicXStart - 240, PicY)
        UpperRight = New Point(PicXStart - 240 + PicWidth, PicY)
        LowerLeft = New Point(PicXStart - 240, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
4:
        If RadioButton3.Checked = False And RadioButton13.Checked = False Then GoTo 71
        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Wheel.bmp")
        myBmp.MakeTransparent(Color.White)
        PicY = 150
        PicWidth = 237
        PicHeight = 123
        ' PicX still equals PicXStart here; it only changes just before the tape drives.
        UpperLeft = New Point(PicX - 240, PicY)
        UpperRight = New Point(PicX - 240 + PicWidth, PicY)
        LowerLeft = New Point(PicX - 240, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
71:
        If RadioButton4.Checked = False And RadioButton14.Checked = False Then GoTo 7

        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Roller.bmp")
        myBmp.MakeTransparent(Color.White)
        PicY = 150
        PicWidth = 242
        PicHeight = 92
        ' The roller sits 25 lower than the y of 150 used by the other controller pictures.
        UpperLeft = New Point(PicXStart - 250, PicY + 25)
        UpperRight = New Point(PicXStart - 250 + PicWidth, PicY + 25)
        LowerLeft = New Point(PicXStart - 250, PicY + 25 + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
7:

        If RadioButton1.Checked = False Then GoTo 8

        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Controller.bmp")
        myBmp.MakeTransparent(Color.White)
        PicY = 150
        PicWidth = 84
        PicHeight = 116
        UpperLeft = New Point(PicXStart - 83, PicY)
        UpperRight = New Point(PicXStart - 83 + PicWidth, PicY)
        LowerLeft = New Point(PicXStart - 83, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
8:

        If RadioButton2.Checked = False Then GoTo 9

        myBmp = New Bitmap(MyAppPath & "/Evteno Pics/Super2.bmp")
        myBmp.MakeTransparent(Color.White)
        PicY = 150
        PicWidth = 103
        PicHeight = 134
        UpperLeft = New Point(PicXStart - 133, PicY - 7)
        UpperRight = New Point(PicXStart - 133 + PicWidth, PicY - 7)
        LowerLeft = New Point(PicXStart - 133, PicY - 7 + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
9:
        If DDP1 = "" Then GoTo 10
        ' Both disk drive pictures are drawn only when a path is loaded; an empty drive shows the
        ' machine picture beneath.
        myBmp = Image.FromFile(MyAppPath & "/Evteno Pics/DDP1-Full.bmp")
        myBmp.MakeTransparent(Color.White)
        PicWidth = 84
        PicHeight = 47
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        UpperLeft = New Point(PicXStart + 32, 199)
        UpperRight = New Point(PicXStart + 32 + PicWidth, 199)
        LowerLeft = New Point(PicXStart + 32, 199 + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
10:
        If DDP2 = "" Then GoTo 11
        myBmp = Image.FromFile(MyAppPath & "/Evteno Pics/DDP2-Full.bmp")
        myBmp.MakeTransparent(Color.White)
        PicWidth = 84
        PicHeight = 47
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        UpperLeft = New Point(PicXStart + 131, 199)
        UpperRight = New Point(PicXStart + 131 + PicWidth, 199)
        LowerLeft = New Point(PicXStart + 131, 199 + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
11:

        'Put the tape drives on the right, to be slid left over like cards in a deck, with left one(s) ''floating''.
        PicX += 377
        ' PicX is now 377 to the right, at the right edge of the machine. Each present drive moves
        ' 50 up before it is drawn, from drive 4 down to drive 1, so drive 1 is drawn last and
        ' lands on top. With four drives the tops are 160, 110, 60 and 10; with one drive it sits
        ' at 160.
        PicY = 210   '210 was the original y of drive 1
        PicWidth = 156  '364 - 208 = 156
        PicHeight = 105 '317-212 = 105
        If NumericUpDown2.Value < 4 Then GoTo 12
        If LDrive4 <> "" Then
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive4-D.bmp")
        Else
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive4-ND.bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        PicY -= 50
        LDrive4Pos = PicY
        UpperLeft = New Point(PicX, PicY)
        UpperRight = New Point(PicX + PicWidth, PicY)
        LowerLeft = New Point(PicX, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()

12:
        If NumericUpDown2.Value < 3 Then GoTo 13
        If LDrive3 <> "" Then
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive3-D.bmp")
        Else
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive3-ND.bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        PicY -= 50
        LDrive3Pos = PicY
        UpperLeft = New Point(PicX, PicY)
        UpperRight = New Point(PicX + PicWidth, PicY)
        LowerLeft = New Point(PicX, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
13:
        If NumericUpDown2.Value < 2 Then GoTo 14
        If LDrive2 <> "" Then
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive2-D.bmp")
        Else
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive2-ND.bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        PicY -= 50
        LDrive2Pos = PicY
        UpperLeft = New Point(PicX, PicY)
        UpperRight = New Point(PicX + PicWidth, PicY)
        LowerLeft = New Point(PicX, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
14:

        If NumericUpDown2.Value < 1 Then GoTo 15
        If LDrive1 <> "" Then
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive1-D.bmp")
        Else
            myBmp = New Bitmap(MyAppPath & "/Evteno Pics/LDrive1-ND.bmp")
        End If
        myBmp.MakeTransparent(Color.White)
        'Position of point (0,0) relative to what is done in evteno.bmp. Origin is upper left corner of screen
        PicY -= 50
        ' The drive positions are set only here while painting, and UnLoadDrives tests against
        ' them, so an eject click matches what was last drawn.
        LDrive1Pos = PicY  'Find out where it is to unload it
        UpperLeft = New Point(PicX, PicY)
        UpperRight = New Point(PicX + PicWidth, PicY)
        LowerLeft = New Point(PicX, PicY + PicHeight)
        e.Graphics.DrawImage(myBmp, {UpperLeft, UpperRight, LowerLeft})
        myBmp.Dispose()
15:
    End Sub


    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        ' MousePosition is in screen coordinates. Every rectangle in UnLoadDrives is in the space
        ' left after subtracting the form location and the fixed 139 and 65, so changing either
        ' offset moves all of them.
        ClickX = MousePosition.X - Me.Location.X - 139
        ClickY = MousePosition.Y - Me.Location.Y - 65
        UnLoadDrives()

    End Sub
    Sub Displaykeyboard()

        Dim Info As New System.Diagnostics.ProcessStartInfo()

        Info.WorkingDirectory = MyAppPath

        Info.FileName = "keyboard.exe"
        Info.WindowStyle = ProcessWindowStyle.Normal
        System.Diagnostics.Process.Start(Info)
    End Sub
    ''' <summary>
    ''' Hit tests on ClickX and ClickY as set by Form1_Click. The eject tests are separate Ifs, each
    ''' acting only on a loaded drive.
    ''' </summary>
    Sub UnLoadDrives()

        ' This area does not exit, so the later tests still run for the same click.
        If ClickX > 416 And ClickX < 553 And ClickY > 159 And ClickY < 213 Then
            'Probably a good idea to release tape bar here checked on both sides
            ClearEvtenoOut()
            UpdateDriveLabels()
            Invalidate()
        End If
        ' Exit Sub skips the eject and printer tests; none of their areas overlap this one.
        If ClickX > 207 And ClickX < 496 And ClickY > 64 And ClickY < 130 Then
            'In area of the keyboard
            Displaykeyboard()
            Exit Sub
        End If
        'Unload
        If DDP1 <> "" And ClickX > 214 And ClickX < 300 And ClickY > 165 And ClickY < 296 Then
            DDP1 = ""
            TextBox4.Text = ""
            Invalidate()
            GetFileList()
        End If
        If DDP2 <> "" And ClickX > 325 And ClickX < 398 And ClickY > 165 And ClickY < 296 Then
            DDP2 = ""
            TextBox5.Text = ""
            Invalidate()
            GetFileList()
        End If
        If DDP3 <> "" And ClickX > 728 And ClickX < 831 And ClickY > 89 And ClickY < 151 Then
            DDP3 = ""
            TextBox6.Text = ""
            Invalidate()
            GetFileList()
        End If
        If DDP4 <> "" And ClickX > 728 And ClickX < 831 And ClickY > 163 And ClickY < 226 Then
            DDP4 = ""
            TextBox7.Text = ""
            Invalidate()
            GetFileList()
        End If
        'Different drives on RHS
        If LDrive1 <> "" And ClickX > 570 And ClickX < 711 And ClickY > LDrive1Pos + 23 And ClickY < LDrive1Pos + 64 Then 'Changed to drives 2 -> Three
            LDrive1 = ""
            TextBox8.Text = ""
            Invalidate()
            GetFileList()
        End If
        If LDrive2 <> "" And ClickX > 570 And ClickX < 711 And ClickY > LDrive2Pos + 23 And ClickY < LDrive2Pos + 64 Then 'Changed to drives 2 -> Three
            LDrive2 = ""
            TextBox9.Text = ""
            Invalidate()
            GetFileList()
        End If
        If LDrive3 <> "" And ClickX > 570 And ClickX < 711 And ClickY > LDrive3Pos + 23 And ClickY < LDrive3Pos + 64 Then 'Changed to drives 2 -> Three
            LDrive3 = ""
            TextBox10.Text = ""
            Invalidate()
            GetFileList()
        End If
        If LDrive4 <> "" And ClickX > 570 And ClickX < 711 And ClickY > LDrive4Pos + 23 And ClickY < LDrive4Pos + 64 Then 'Changed to drives 2 -> Three
            LDrive4 = ""
            TextBox11.Text = ""
            Invalidate()
            GetFileList()
        End If
        'Open up File Manager box for printer
        If RadioButton8.Checked = True And PrinterLowered = 1 And ClickX > -49 And ClickX < 181 And ClickY > 118 And ClickY < 232 Then
            Process.Start(MyAppPath & "\Printer\")


        ElseIf RadioButton8.Checked = True And PrinterLowered = 0 And ClickX > -49 And ClickX < 181 And ClickY > -13 And ClickY < 100 Then
            Process.Start(MyAppPath & "\Printer\")

        End If

    End Sub
End Class
