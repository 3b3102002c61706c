Partial Public Class Form1

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every click handler below replaces this box's whole content with one RTF page, so it shows
    ''' only the most recently loaded page.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Clearing first means a failed load leaves the viewer empty instead of still showing the
        ' previous page.
        RichTextBox1.Text = ""
        ' LoadFile treats the file as RTF. A missing or non-RTF file throws, and no handler here
        ' catches it.
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P1.rtf")
    End Sub

    ''' <summary>
    ''' Button numbers don't follow page numbers: Button21, 22, 25, 26, 34, 35 and 37 load P1
    ''' through P7 in that order.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        RichTextBox1.Text = ""
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P2.rtf")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        RichTextBox1.Text = ""
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P3.rtf")
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        RichTextBox1.Text = ""
        ' Each handler differs only in the file name, and each page file must sit in the Evteno
        ' Pics folder under MyAppPath.
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P4.rtf")
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        RichTextBox1.Text = ""
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P5.rtf")
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        RichTextBox1.Text = ""
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P6.rtf")
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        RichTextBox1.Text = ""
        ' P7 is the highest page loaded here. Like the others, its path joins MyAppPath with a
        ' forward slash.
        RichTextBox1.LoadFile(MyAppPath + "/Evteno Pics/P7.rtf")
    End Sub

End Class
