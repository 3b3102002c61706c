Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Theme"

    ''' <summary>
    ''' Opens Theme&lt;n&gt;.dat for the current Theme and paints the form and its controls from it.
    ''' The file has no keys. After one header line it is a flat list of whole numbers, three per
    ''' colour in red, green, blue order. Each triple belongs to whichever assignment reads it.
    ''' Adding, removing or reordering a read here changes the meaning of every later line, so all
    ''' seven theme files must change in step.
    ''' </summary>
    Sub LoadTheme()
        ' This method only opens Theme0.dat to Theme6.dat. Any other value, negative included, is
        ' reset to 0, and that reset stays in Theme.
        If Theme < 0 Or Theme > 6 Then Theme = 0
        ' The reader is only declared here. It is created before the Try, so the Finally block
        ' never runs against a reader that failed to open.
        Dim myFil As StreamReader 'read to file
        ' For Theme = 3 this gives "Theme3.dat", which is opened from the "Evteno Pics" folder under
        ' MyAppPath.
        Dim myTheme As String = "Theme" & Theme & ".dat"
        ' If the file or folder is missing, the StreamReader constructor throws before any control
        ' is touched, so every colour stays as it was.
        myFil = New StreamReader(MyAppPath & "/Evteno Pics/" & myTheme)
        ' The Try has a Finally but no Catch. When a read or a colour throws, the file is still
        ' closed, but the exception then leaves LoadTheme and reaches its caller. The CheckBox
        ' copies after End Try do not run in that case.
        Try
        ' The header line is the one SaveTheme writes: Theme followed by the number. Reading it
        ' moves the reader on to the first colour, and its text is not compared with Theme here.
        ThemeItem = myFil.ReadLine
        ThemeItem = 6
        ' Each value is converted to a whole number for Color.FromArgb, which builds an opaque
        ' colour and throws ArgumentException if any part is outside 0 to 255. If this fails part
        ' way, the controls already painted keep the new theme and the rest keep their old
        ' colours.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar9.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Up to the buttons, the slots follow the control names sorted in reverse text order, type
        ' by type from TrackBar down to Button. The TrackBars therefore run 9, 8, 7, 6, 4, 3, 11,
        ' 10, since 11 and 10 sort below 3 as text. ListBox1 aside, a control given both colours
        ' takes its fore colour triple first.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar8.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar7.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar6.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar4.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar3.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar11.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TrackBar10.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TextBox3.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Slots 9 and 10 colour TextBox3, which DisplayInfo fills with the selected image's size
        ' in K. For example, a 163840-byte file shows as 160K.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TextBox3.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TabPage2.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' TabPage2 is slot 11 and TabPage1 is slot 12. The tab pages take only a back colour.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TabPage1.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton8.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Eleven radio buttons follow as slots 13 to 23, fore colour only. RadioButton14, 13 and
        ' 12 sit between RadioButton2 and RadioButton1 because of the reverse text order.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton7.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton6.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton5.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton4.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton3.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton2.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton14.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton13.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton12.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        RadioButton1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Slot 24 is PictureBox7, the box ListBox1_SelectedIndexChanged fills with the picture for
        ' the selected media type.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        PictureBox7.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Panels take slots 25 to 30 in the order 8, 7, 6, 5, 4, 30, back colour only.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Panel8.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Panel7 is slot 26, the panel that selection shows and brings to the front along with the
        ' load buttons. Those buttons, Button11 to Button18 and Button23, have no slot:
        ' EnableLoadButton paints them green and DisableLoadButtons dim grey.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Panel7.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Panel6.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Panel5.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Panel4.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Panel30, slot 30, is the panel MenuOff hides.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Panel30.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' The three NumericUpDown controls each take a fore and then a back colour, slots 31 to
        ' 36. NumericUpDown1 and NumericUpDown2 are also the counts that decide how many data pack
        ' and disk buttons selection shows. Only their colours are touched here.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        NumericUpDown4.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        NumericUpDown4.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        NumericUpDown2.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        NumericUpDown2.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        NumericUpDown1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        NumericUpDown1.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Labels fill slots 37 to 104, with one unused slot at 89, the largest run in the file.
        ' Most labels take only a fore colour. Which ones have a second triple is fixed by the
        ' reads below and the list in SaveTheme, not by any rule.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label81.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label80.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label79.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Label7 is slot 40 and Label67 is slot 41. The single-digit names fall among the
        ' two-digit ones because the order is by text, not by number.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label7.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label67.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label6.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label57.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label56.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label55.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label54.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label53.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label52.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label51.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label50.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label5.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label49.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Label48 is slot 53 and is followed directly by Label46. Label47, the screenshot counter,
        ' has no slot, so its colours stay as they were.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label48.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ' Label46 and Label45 take only a back colour from the theme. Their fore colour is left as
        ' it was.
        Label46.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Slot 55 is Label45, one of the two labels that selection makes visible together with
        ' Button23.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label45.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Label44 takes slots 56 and 57, fore then back, the first label here with both colours.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label44.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label44.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label43.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label42.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label41.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label41.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label40.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label40.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Label4 is slot 64, between Label40 and Label39, since Label4 sorts after Label40 as
        ' text.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label4.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label39.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label39.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label38.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label38.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label37.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label37.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label36.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label36.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label35.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label34.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label33.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label31.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label31.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label30.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label30.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label3.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label29.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label26.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label24.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label24.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label23.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label23.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label22.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label22.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' This triple is read and then replaced by the next read before any control uses it. It
        ' must stay in the file anyway: colours are found only by their position, so removing
        ' these three reads would move every later control onto its neighbour's slot.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label20.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Label2, slot 91, falls between Label20 and Label19 for the same text-order reason as
        ' Label4.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label2.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label19.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label19.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label18.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label18.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label17.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label16.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label15.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label14.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label13.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label12.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label11.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label10.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Label1 is slot 104 and ends the labels. The next ten slots, 105 to 114, are group box
        ' fore colours from GroupBox9 down.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Label1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        'groupboxes
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox9.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox8.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox7.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox6.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox5.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox4.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox3.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox2.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox10.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' GroupBox1 is the only group box given a back colour, slot 115. GroupBox10 sits between
        ' GroupBox2 and GroupBox1 in the reads above.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        GroupBox1.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Combo boxes take fore then back: ComboBox3 at slots 116 and 117, down to ComboBox1 at
        ' 120 and 121. ComboBox1 is the type list that selection sets from the file extension.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ComboBox3.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ComboBox3.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ComboBox2.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ComboBox2.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ComboBox1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ComboBox1.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Another slot that is read and replaced before use. Keep it so the triples after it stay
        ' aligned.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ' One triple paints the back of three check boxes, so CheckBox31 and CheckBox30 have no
        ' slot of their own in the file.
        CheckBox9.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' After a full load, the copies from CheckBox2 at the end overwrite these three back
        ' colours, so the slot 123 triple stays on screen only if a later read throws. SaveTheme
        ' writes CheckBox9.BackColor back into slot 123, and after a full load that holds
        ' CheckBox2's back colour.
        CheckBox31.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        CheckBox30.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox8, slot 124, takes a fore colour and is not among the controls copied from
        ' CheckBox2.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox8.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' One more unused slot. CheckBox7's back colour comes from the triple after it.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ' CheckBox7's back colour is slot 126. Like CheckBox9's, it is overwritten by
        ' CheckBox2.BackColor once every read has succeeded.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox7.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox6 and CheckBox5, slots 127 and 128, take fore colours only.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox6.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox5.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' An unused slot before CheckBox4's back colour. It must remain in every theme file.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ' CheckBox4's back colour, slot 130, is the third of the early back colours that the final
        ' copies replace.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox4.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox33 and CheckBox32, slots 131 and 132, come before CheckBox3 in reverse text
        ' order. CheckBox32 is the box that switches CheckBox31's caption between Snapshot and
        ' Save state.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox33.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox32.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Two consecutive slots are read and replaced here. CheckBox3 takes the third triple.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox3.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox3 took slot 135, after the unused slots 133 and 134. CheckBox29 down to
        ' CheckBox20 now take slots 136 to 145.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox29.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox28.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox27.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox26.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox25.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox24.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox23.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox22.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox21.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox20.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ' CheckBox2's two triples also set the final colours of CheckBox4, 7, 9, 30 and 31 through
        ' the copies at the end of this method.
        CheckBox2.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Slot 147. If the file ends or a read fails before this triple, CheckBox2 keeps its old
        ' back colour and the copies after End Try never run.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox2.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox19 down to CheckBox10 take slots 148 to 157.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox19.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox18.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox17.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox16.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox15.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox14.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox13.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox12, slot 155, is the box that hides Label47 when checked and shows it when
        ' cleared.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox12.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox11.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox10.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' CheckBox1 is slot 158, the last check box. The buttons start at slot 159, each with fore
        ' then back.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        CheckBox1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Button63, 61 and 60 are the media menu buttons that selection enables and
        ' DisableUnknownButtons disables. The colours read here are the same in either state.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button63.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button63.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Two unused slots again. Button61's fore colour comes from the third triple of this run.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button61.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button61.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button60.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button60.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button57.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button57.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Button36, slots 169 and 170, is the button that shows the BoxColor form.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button36.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button36.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button33.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button33.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button29.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button29.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button28.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button28.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button27.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button27.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button20.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button20.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button19.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Button19.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TextBox4.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        TextBox4.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' TextBox5 to TextBox15 have no slots in the file. They copy TextBox4's pair, so one pair
        ' of triples colours twelve text boxes. These copies must come after the two reads above,
        ' or they would pick up TextBox4's previous colours.
        TextBox5.BackColor = TextBox4.BackColor
        TextBox6.BackColor = TextBox4.BackColor
        TextBox7.BackColor = TextBox4.BackColor
        TextBox8.BackColor = TextBox4.BackColor
        TextBox9.BackColor = TextBox4.BackColor
        TextBox10.BackColor = TextBox4.BackColor
        TextBox11.BackColor = TextBox4.BackColor
        TextBox12.BackColor = TextBox4.BackColor
        TextBox13.BackColor = TextBox4.BackColor
        TextBox14.BackColor = TextBox4.BackColor
        TextBox15.BackColor = TextBox4.BackColor
        ' The fore colours are copied in a second pass. Swapping the two passes would change
        ' nothing, since both passes read only TextBox4.
        TextBox5.ForeColor = TextBox4.ForeColor
        TextBox6.ForeColor = TextBox4.ForeColor
        TextBox7.ForeColor = TextBox4.ForeColor
        TextBox8.ForeColor = TextBox4.ForeColor
        TextBox9.ForeColor = TextBox4.ForeColor
        TextBox10.ForeColor = TextBox4.ForeColor
        TextBox11.ForeColor = TextBox4.ForeColor
        TextBox12.ForeColor = TextBox4.ForeColor
        TextBox13.ForeColor = TextBox4.ForeColor
        TextBox14.ForeColor = TextBox4.ForeColor
        TextBox15.ForeColor = TextBox4.ForeColor
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ' ListBox1 is the only control whose back colour triple comes before its fore colour
        ' triple. Every other control given both colours reads the fore colour first.
        ListBox1.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' Slot 186. SaveTheme lists ListBox1.BackColor before ListBox1.ForeColor to match this
        ' order.
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        ListBox1.ForeColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ColorR = myFil.ReadLine
        ColorG = myFil.ReadLine
        ColorB = myFil.ReadLine
        Me.BackColor = Color.FromArgb(ColorR, ColorG, ColorB)
        ' The check box copies below use colours already on the controls, not the file, so they
        ' can run after the reader is closed. It is closed also when a line above throws.
        Finally
        ' Closing here releases the file handle, so a later SaveTheme can open the same file for
        ' writing.
        myFil.Close()
        End Try
        ' These copies run only when every read above succeeded, because an exception leaves the
        ' method at the Finally. They give CheckBox7, 4, 9, 30 and 31 CheckBox2's pair of colours,
        ' replacing the back colours read from slots 123, 126 and 130.
        CheckBox7.ForeColor = CheckBox2.ForeColor
        CheckBox4.ForeColor = CheckBox2.ForeColor
        CheckBox9.ForeColor = CheckBox2.ForeColor
        CheckBox30.ForeColor = CheckBox2.ForeColor
        CheckBox31.ForeColor = CheckBox2.ForeColor
        ' The back colour copies come after the fore colour copies. Either order gives the same
        ' result, because CheckBox2 itself is not changed here.
        CheckBox7.BackColor = CheckBox2.BackColor
        CheckBox4.BackColor = CheckBox2.BackColor
        CheckBox9.BackColor = CheckBox2.BackColor
        CheckBox30.BackColor = CheckBox2.BackColor
        CheckBox31.BackColor = CheckBox2.BackColor
    End Sub

    ''' <summary>
    ''' Writes the colours on screen to Theme&lt;n&gt;.dat for the current Theme, one triple for every
    ''' triple LoadTheme reads and in the same order, so the next start reads back the same
    ''' theme. The slots LoadTheme reads and replaces are written as black.
    ''' </summary>
    Sub SaveTheme()
        ' The array must stay in step with LoadTheme: 187 entries, one per slot, with Color.Black
        ' at the eight slots LoadTheme reads and discards (89, 122, 125, 129, 133, 134, 161 and
        ' 162). Controls that LoadTheme fills only by copying, such as TextBox5 to TextBox15,
        ' CheckBox30 and CheckBox31, have no entries.
        Dim Colours() As Color = { _
            TrackBar9.BackColor, TrackBar8.BackColor, TrackBar7.BackColor, TrackBar6.BackColor, _
            TrackBar4.BackColor, TrackBar3.BackColor, TrackBar11.BackColor, TrackBar10.BackColor, _
            TextBox3.ForeColor, TextBox3.BackColor, TabPage2.BackColor, TabPage1.BackColor, _
            RadioButton8.ForeColor, RadioButton7.ForeColor, RadioButton6.ForeColor, RadioButton5.ForeColor, _
            RadioButton4.ForeColor, RadioButton3.ForeColor, RadioButton2.ForeColor, RadioButton14.ForeColor, _
            RadioButton13.ForeColor, RadioButton12.ForeColor, RadioButton1.ForeColor, PictureBox7.BackColor, _
            Panel8.BackColor, Panel7.BackColor, Panel6.BackColor, Panel5.BackColor, Panel4.BackColor, _
            Panel30.BackColor, NumericUpDown4.ForeColor, NumericUpDown4.BackColor, NumericUpDown2.ForeColor, _
            NumericUpDown2.BackColor, NumericUpDown1.ForeColor, NumericUpDown1.BackColor, Label81.ForeColor, _
            Label80.ForeColor, Label79.ForeColor, Label7.ForeColor, Label67.ForeColor, Label6.ForeColor, _
            Label57.ForeColor, Label56.ForeColor, Label55.ForeColor, Label54.ForeColor, Label53.ForeColor, _
            Label52.ForeColor, Label51.ForeColor, Label50.ForeColor, Label5.ForeColor, Label49.ForeColor, _
            Label48.ForeColor, Label46.BackColor, Label45.BackColor, Label44.ForeColor, Label44.BackColor, _
            Label43.ForeColor, Label42.ForeColor, Label41.ForeColor, Label41.BackColor, Label40.ForeColor, _
            Label40.BackColor, Label4.ForeColor, Label39.ForeColor, Label39.BackColor, Label38.ForeColor, _
            Label38.BackColor, Label37.ForeColor, Label37.BackColor, Label36.ForeColor, Label36.BackColor, _
            Label35.ForeColor, Label34.ForeColor, Label33.ForeColor, Label31.ForeColor, Label31.BackColor, _
            Label30.ForeColor, Label30.BackColor, Label3.ForeColor, Label29.ForeColor, Label26.ForeColor, _
            Label24.ForeColor, Label24.BackColor, Label23.ForeColor, Label23.BackColor, Label22.ForeColor, _
            Label22.BackColor, Color.Black, Label20.ForeColor, Label2.ForeColor, Label19.ForeColor, _
            Label19.BackColor, Label18.ForeColor, Label18.BackColor, Label17.ForeColor, Label16.ForeColor, _
            Label15.ForeColor, Label14.ForeColor, Label13.ForeColor, Label12.ForeColor, Label11.ForeColor, _
            Label10.ForeColor, Label1.ForeColor, GroupBox9.ForeColor, GroupBox8.ForeColor, _
            GroupBox7.ForeColor, GroupBox6.ForeColor, GroupBox5.ForeColor, GroupBox4.ForeColor, _
            GroupBox3.ForeColor, GroupBox2.ForeColor, GroupBox10.ForeColor, GroupBox1.ForeColor, _
            GroupBox1.BackColor, ComboBox3.ForeColor, ComboBox3.BackColor, ComboBox2.ForeColor, _
            ComboBox2.BackColor, ComboBox1.ForeColor, ComboBox1.BackColor, Color.Black, CheckBox9.BackColor, _
            CheckBox8.ForeColor, Color.Black, CheckBox7.BackColor, CheckBox6.ForeColor, CheckBox5.ForeColor, _
            Color.Black, CheckBox4.BackColor, CheckBox33.ForeColor, CheckBox32.ForeColor, Color.Black, _
            Color.Black, CheckBox3.ForeColor, CheckBox29.ForeColor, CheckBox28.ForeColor, _
            CheckBox27.ForeColor, CheckBox26.ForeColor, CheckBox25.ForeColor, CheckBox24.ForeColor, _
            CheckBox23.ForeColor, CheckBox22.ForeColor, CheckBox21.ForeColor, CheckBox20.ForeColor, _
            CheckBox2.ForeColor, CheckBox2.BackColor, CheckBox19.ForeColor, CheckBox18.ForeColor, _
            CheckBox17.ForeColor, CheckBox16.ForeColor, CheckBox15.ForeColor, CheckBox14.ForeColor, _
            CheckBox13.ForeColor, CheckBox12.ForeColor, CheckBox11.ForeColor, CheckBox10.ForeColor, _
            CheckBox1.ForeColor, Button63.ForeColor, Button63.BackColor, Color.Black, Color.Black, _
            Button61.ForeColor, Button61.BackColor, Button60.ForeColor, Button60.BackColor, _
            Button57.ForeColor, Button57.BackColor, Button36.ForeColor, Button36.BackColor, _
            Button33.ForeColor, Button33.BackColor, Button29.ForeColor, Button29.BackColor, _
            Button28.ForeColor, Button28.BackColor, Button27.ForeColor, Button27.BackColor, _
            Button20.ForeColor, Button20.BackColor, Button19.ForeColor, Button19.BackColor, _
            TextBox4.ForeColor, TextBox4.BackColor, ListBox1.BackColor, ListBox1.ForeColor, Me.BackColor}
        ' A StreamWriter given only a path replaces any existing file of that name, so the whole
        ' theme is written afresh each time. Theme is used here as it stands, while LoadTheme only
        ' opens Theme0 to Theme6.
        Dim myFil As New StreamWriter(MyAppPath & "/Evteno Pics/Theme" & Theme & ".dat")
        ' LoadTheme skips this header when it loads. For Theme 2 the header reads Theme2.
        myFil.WriteLine("Theme" & Theme)
        ' Only R, G and B are written, each as a decimal from 0 to 255 on its own line. The alpha
        ' value is dropped, so LoadTheme rebuilds every colour as opaque; Color.Transparent, whose
        ' R, G and B are all 255, comes back as white.
        For Each Colour As Color In Colours
            myFil.WriteLine(Colour.R)
            myFil.WriteLine(Colour.G)
            myFil.WriteLine(Colour.B)
        Next
        ' Close flushes the buffered lines. Until it runs, the file on disk may hold only part of
        ' the theme.
        myFil.Close()
    End Sub

#End Region

End Class
