''' <summary>
''' Creates a blank media image in the ROM folder, sized and named by the choices on the box, and
''' refreshes the main form's file list before hiding.
''' </summary>
Public Class BoxBlankMedia

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Writes size * 1024 of MediaNew's zero bytes under the name typed, with the extension of
    ''' the media chosen, and refreshes the list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Without another choice this makes a 160K .DSK; RadioButton1 gives a 256K .DDP. For
        ' example, RadioButton4 writes 720 * 1024 = 737280 bytes.
        Dim MediaSize As Integer = 160
        Dim Extension As String = ".DSK"
        If RadioButton1.Checked = True Then MediaSize = 256 : Extension = ".DDP"
        If RadioButton3.Checked = True Then MediaSize = 320
        If RadioButton4.Checked = True Then MediaSize = 720
        If RadioButton5.Checked = True Then MediaSize = 1440
        If TextBox1.Text = "" Then
            MsgBox("Enter a name for the new media.")
            Exit Sub
        End If
        Dim NewMedia As String = Form1.RomPath & TextBox1.Text & Extension
        If File.Exists(NewMedia) Then
            MsgBox("That name already exists. Try again:")
            Exit Sub
        End If
        Dim Writer As New FileStream(NewMedia, FileMode.CreateNew)
        ' MediaNew must hold at least MediaSize * 1024 bytes, or Write throws.
        Writer.Write(Form1.MediaNew, 0, MediaSize * 1024)
        Writer.Close()

        Form1.ScrollSkip = 1
        Form1.GetFileList()
        Form1.ScrollSkip = 0
        Me.Hide()
    End Sub
End Class
