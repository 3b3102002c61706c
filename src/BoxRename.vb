''' <summary>
''' Renames the selected image in RomPath to the typed name while keeping its extension, then
''' renames its notes in desc and its screenshot to match, and rebuilds Form1's list. Each step
''' passes names through Form1's shared Oldname and Newname fields, overwriting them as it goes.
''' Cancel only hides the box and clears the typed name.
''' </summary>
Public Class BoxRename

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        Me.Hide()

        '*** RENAME ROM FILE ***

        Form1.Oldname = Form1.RomPath & Form1.NameOnly
        ' The old name's extension is kept, so "Play" for "Game.dsk" gives "Play.dsk".
        Form1.Newname = TextBox1.Text & Path.GetExtension(Form1.NameOnly)
        ' RenameFile takes a bare new name, so each file stays in its own folder; the image passes
        ' through a fixed temporary name first.
        My.Computer.FileSystem.RenameFile(Form1.Oldname, "VA-TMP-NME.tmp")
        Try
            My.Computer.FileSystem.RenameFile(Form1.RomPath & "VA-TMP-NME.tmp", Form1.Newname)
        Catch Problem As Exception
            ' A name that exists or can't be a file name: the image gets its own name back.
            My.Computer.FileSystem.RenameFile(Form1.RomPath & "VA-TMP-NME.tmp", Form1.NameOnly)
            MessageBox.Show(Problem.Message, "Can't Rename")
            ' After a failed rename, the notes, the screenshot and the list refresh below are all
            ' skipped.
            Exit Sub
        End Try
        ' Every occurrence of the old base name in the remembered selection is swapped, so "Game"
        ' becomes "Play" and the entry can be reselected after the rebuild.
        Form1.ListSelected = Replace(Form1.ListSelected, Path.GetFileNameWithoutExtension(Form1.NameOnly), Path.GetFileNameWithoutExtension(Form1.Newname))
        Form1.ListBox1.Refresh()
        Form1.ScrollPosition = Form1.ListBox1.TopIndex

        '*** RENAME NOTES? ***

        If UCase(Form1.NameOnly) = UCase(Form1.Newname) Then GoTo RefreshTheList
        ' Notes are the full image name plus ".rtf" in desc, for example "Play.dsk.rtf".
        Form1.Oldname = Form1.MyAppPath & "\desc\" & Form1.NameOnly & ".rtf"
        Form1.Newname = Form1.Newname & ".rtf"
        If System.IO.File.Exists(Form1.MyAppPath & "\desc\" & Form1.Newname) = True Then
            MessageBox.Show("Can't rename notes - One Exists Already.")
            ' Newname keeps its ".rtf" ending even when the notes are skipped, and the screenshot
            ' step depends on that.
            GoTo DoTheScreenshot
        End If
        If System.IO.File.Exists(Form1.Oldname) = True Then
            My.Computer.FileSystem.RenameFile(Form1.Oldname, Form1.Newname)
        End If

        '*** RENAME SCREENSHOT? ***

DoTheScreenshot:
        ' Mid over the whole length returns NameOnly unchanged, so the old screenshot is
        ' "Game.dsk.B00" in RomPath.
        Form1.Oldname = Form1.RomPath & Mid(Form1.NameOnly, 1, Len(Form1.NameOnly)) & ".B00"
        ' Newname always ends in ".rtf" here, so this gives "Play.dsk.B00".
        Form1.Newname = Mid(Form1.Newname, 1, Len(Form1.Newname) - 4) & ".B00"

        If System.IO.File.Exists(Form1.RomPath & Form1.Newname) = True Then
            MessageBox.Show("Can't Move Screenshot - One Exists Already.")
            GoTo RefreshTheList
        End If

        If System.IO.File.Exists(Form1.Oldname) = True Then
            My.Computer.FileSystem.RenameFile(Form1.Oldname, Form1.Newname)

        End If

' With CheckBox6 unchecked, the list's old scroll position returns and the preview is reset; with
' it checked, the renamed entry is selected instead.
RefreshTheList:
        Form1.GetFileList()
        Form1.MenuOff()
        If Form1.CheckBox6.Checked = False Then Form1.ListBox1.TopIndex = Form1.ScrollPosition
        If Form1.CheckBox6.Checked = True Then Form1.ListBox1.SelectedItem = Form1.ListSelected
        If Form1.CheckBox6.Checked = False Then
            Form1.PictureBox6.Image = Image.FromFile(Form1.MyAppPath & "/Evteno Pics/Evteno-Logo.bmp")
            Form1.RichTextBox2.Text = ""
            Form1.ListBox2.Items.Clear()
        End If
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Me.Hide()
        TextBox1.Text = ""
    End Sub

    Private Sub Panel9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel9.Paint

    End Sub
End Class
