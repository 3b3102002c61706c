''' <summary>
''' Copies Form1's current file to a new base name from TextBox23, keeping its extension, then
''' refreshes Form1's list with its scroll position and selection restored; the other button only
''' hides the dialog.
''' </summary>
Public Class BoxCopy
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Me.Hide()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click

        Form1.Oldname = Form1.RomPath & Form1.NameOnly
        ' Keeps the original name's extension, dot included, e.g. "game.rom" gives ".rom"; a name
        ' without one adds nothing.
        Form1.Newname = Form1.RomPath & TextBox23.Text & Path.GetExtension(Form1.NameOnly)

        ' An unchanged or already existing name stops before copying and leaves the dialog open
        ' for another try.
        If Form1.Oldname = Form1.Newname OrElse My.Computer.FileSystem.FileExists(Form1.Newname) Then
            MsgBox("That name already exists. Try again:")
            Exit Sub
        End If

        My.Computer.FileSystem.CopyFile(Form1.Oldname, Form1.Newname)

        ' The scroll position is saved before GetFileList rebuilds the list and restored
        ' afterwards.
        Form1.ScrollPosition = Form1.ListBox1.TopIndex
        Form1.GetFileList()
        Form1.ListBox1.TopIndex = Form1.ScrollPosition
        Form1.ListBox1.SelectedItem = Form1.ListSelected

        Me.Hide()

    End Sub
End Class
