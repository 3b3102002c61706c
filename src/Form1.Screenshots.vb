' Steps through screenshot files one per click on PictureBox6, with scount as the number of
' entries and CurrentScreenShot as the index of the next entry to show. After the last entry it
' wraps to the first. The counter label shows the 1-based position, and two checkboxes toggle that
' label's visibility and the caption of CheckBox31.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox

#Region "Variable Dec"
    ''' <summary>
    ''' Index into ScreenShotArray of the next screenshot to show; each click advances it, so it
    ''' stays one ahead of the image on screen.
    ''' </summary>
    Public CurrentScreenShot As Integer
    ''' <summary>
    ''' Number of screenshot entries; while it is zero, clicks on the picture do nothing.
    ''' </summary>
    Public scount As Integer
#End Region

#Region "Screenshot methods"
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        If scount = 0 Then Exit Sub
        ' Wraps after the last entry: with scount 3, a click at index 3 resets it to 0, the label
        ' reads "1 / 3" and index 1 comes next.
        If CurrentScreenShot = scount Then CurrentScreenShot = 0
        Label47.Text = CurrentScreenShot + 1 & " / " & scount
        Try
            Dim ShotBytes As Byte()
            Dim ShotFile As System.IO.FileStream = Nothing
            ' The file is read into memory and closed before the image is built, so it is not held
            ' open while shown. The memory stream stays with the image, which reads from it for as
            ' long as it lives; the image it replaces is released.
            ShotFile = System.IO.File.Open(ScreenShotArray(CurrentScreenShot), IO.FileMode.Open, IO.FileAccess.Read)
            ShotBytes = New Byte(CInt(ShotFile.Length)) {}
            ShotFile.Read(ShotBytes, 0, Convert.ToInt32(ShotFile.Length))
            ShotFile.Close()
            Dim ShotStream As New System.IO.MemoryStream(ShotBytes)
            Dim Replaced As Image = PictureBox6.Image
            PictureBox6.Image = Image.FromStream(ShotStream)
            If Replaced IsNot Nothing Then Replaced.Dispose()
        Catch x As IO.IOException
            MessageBox.Show(x.Message, "Error Opening Image")
        Catch x As Exception
            MessageBox.Show(x.Message, "Error Opening Image")
        End Try
        ' Advanced even when loading failed, so the next click moves past an unreadable file
        ' instead of failing on it again.
        CurrentScreenShot += 1
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then Label47.Visible = False
        If CheckBox12.Checked = False Then Label47.Visible = True
    End Sub
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then CheckBox31.Text = "Snapshot" Else CheckBox31.Text = "Save state"
        CheckBox31.Refresh()
    End Sub
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        My.Forms.BoxColor.Show()
    End Sub
#End Region

End Class
