Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gray is what LaunchEvteno reads as "no media", so a loaded drive gives Boot another colour.
    ''' </summary>
    Sub EnableBootButton()
        Button2.Enabled = True
        Button2.BackColor = Color.Green
        Button2.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows each drive's media in its box, for the drives NumericUpDown1 and NumericUpDown2 show.
    ''' </summary>
    Sub UpdateDriveLabels()
        Dim DataBoxes() As TextBox = {TextBox4, TextBox5, TextBox6, TextBox7}
        Dim DataLabels() As Label = {Label22, Label23, Label40, Label41}
        Dim DataDrives() As String = {DDP1, DDP2, DDP3, DDP4}
        Dim DiskBoxes() As TextBox = {TextBox8, TextBox9, TextBox10, TextBox11}
        ' TextBox8 (drive 1) lies lowest in the designer, under the label the designer calls
        ' Floppy 4, so each box takes the label above it and that label takes its number.
        Dim DiskLabels() As Label = {Label39, Label30, Label24, Label19}
        Dim DiskDrives() As String = {LDrive1, LDrive2, LDrive3, LDrive4}
        For Drive As Integer = 0 To 3
            DataBoxes(Drive).Text = DataDrives(Drive)
            DataBoxes(Drive).Visible = Drive < NumericUpDown1.Value
            DataLabels(Drive).Visible = DataBoxes(Drive).Visible
            DiskBoxes(Drive).Text = DiskDrives(Drive)
            DiskBoxes(Drive).Visible = Drive < NumericUpDown2.Value
            DiskLabels(Drive).Visible = DiskBoxes(Drive).Visible
            DiskLabels(Drive).Text = "Floppy " & (Drive + 1) & ": "
        Next
    End Sub

    ''' <summary>
    ''' Ejects every drive and the cartridge; the load buttons and Boot go back to how they were
    ''' before anything was loaded, and the list shows the media again.
    ''' </summary>
    Sub ClearEvtenoOut()
        DDP1 = "" : DDP2 = "" : DDP3 = "" : DDP4 = ""
        LDrive1 = "" : LDrive2 = "" : LDrive3 = "" : LDrive4 = ""
        Cartridge = ""
        UpdateDriveLabels()
        Button2.BackColor = Color.Gray
        Button2.ForeColor = Color.Black
        GetFileList()
    End Sub

    ''' <summary>
    ''' The floppy animation runs across Panel8; its labels and boxes are hidden until
    ''' UpdateDriveLabels shows them again.
    ''' </summary>
    Sub HideLabels()
        For Each DriveLabel As Control In Panel8.Controls
            DriveLabel.Visible = False
        Next
    End Sub

End Class
