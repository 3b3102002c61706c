''' <summary>
''' Lists the current media's snapshots as names padded to 53 characters and followed by the file
''' date, and returns the choice in Form1.LoadSnapShot. Start passes the chosen name with the date
''' removed, skip passes an empty string, and delete removes the file and its row. DropDate depends
''' on this 53-character layout.
''' </summary>
Public Class BoxSapshots

    Private Sub BoxSapshots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim Digit As String
        Dim EvtenoFile, filename As String

        ListBox1.Items.Clear()

        ' Only this media's names, BootItem and eight characters more, are matched: another media
        ' whose name begins with BootItem has snapshots of its own.
        For Each EvtenoFile In My.Computer.FileSystem.GetFiles(Form1.MyAppPath & "\Snapshots", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, Form1.BootItem & ".???.???")
            ' The middle three-character group must be all digits (ASCII 48 to 57), so an ending
            ' ".012.abc" is listed while ".dsk.abc" is not.
            Digit = Mid(EvtenoFile, Len(EvtenoFile) - 6, 1)
            If Asc(Digit) < 48 Or Asc(Digit) > 57 Then
                Continue For
            End If
            Digit = Mid(EvtenoFile, Len(EvtenoFile) - 5, 1)
            If Asc(Digit) < 48 Or Asc(Digit) > 57 Then
                Continue For
            End If
            Digit = Mid(EvtenoFile, Len(EvtenoFile) - 4, 1)
            If Asc(Digit) < 48 Or Asc(Digit) > 57 Then
                Continue For
            End If
            ' The shown name drops the folder, even for files found in subfolders.
            filename = Form1.BootItem & Microsoft.VisualBasic.Right(EvtenoFile, 8)

            ' A name already 53 characters or longer gets no padding.
            Do Until Len(filename) >= 53
                filename = filename & " "
            Loop
            filename = filename & FileDateTime(EvtenoFile)

            ListBox1.Items.Add(filename)
        Next


        If ListBox1.Items.Count = 0 Then ListBox1.Items.Add("No snapshots are available yet - Press start to continue")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.LoadSnapShot = "" 'skip was pressed - dont load a snapshot just start
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' With nothing selected, SelectedItem is Nothing, which VB compares equal to "", so no
        ' snapshot is loaded.
        Form1.LoadSnapShot = ListBox1.SelectedItem

        If Form1.LoadSnapShot = "No snapshots are available yet - Press start to continue" Then Form1.LoadSnapShot = ""

        If Form1.LoadSnapShot <> "" Then DropDate()
        Me.Close()

    End Sub

    Private Sub DropDate()

        Dim myname As String
        myname = Microsoft.VisualBasic.Left(Form1.LoadSnapShot, 53)
        ' Stripping trailing spaces undoes the padding and leaves just the file name.
        Do While Microsoft.VisualBasic.Right(myname, 1) = " "
            myname = Microsoft.VisualBasic.Left(myname, Len(myname) - 1)
        Loop
        Form1.LoadSnapShot = myname

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Form1.LoadSnapShot = ListBox1.SelectedItem
        If Form1.LoadSnapShot = "" Then Exit Sub

        DropDate()

        System.IO.File.Delete(Form1.MyAppPath & "\Snapshots\" & Form1.LoadSnapShot)
        ListBox1.Items.Remove(ListBox1.SelectedItem)

    End Sub

End Class
