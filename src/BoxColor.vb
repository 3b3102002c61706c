Public Class BoxColor

    Private Sub BoxColor_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        NumericUpDown1.Value = Form1.Theme
        CheckBox1.Checked = Form1.desk <> 0
        CheckBox2.Checked = Form1.wall <> 0
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Applies the theme, desk and wall chosen; Save Settings (Button29) keeps them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Theme = NumericUpDown1.Value
        Form1.desk = IIf(CheckBox1.Checked, 1, 0)
        Form1.wall = IIf(CheckBox2.Checked, 1, 0)
        ' Themes below 6 use the wallpaper WALLn.BMP, as Form1_Load does.
        If Form1.Theme < 6 Then
            Form1.BGFile = Form1.MyAppPath & "/Evteno Pics/WALL" & Form1.Theme & ".BMP"
        Else
            Form1.BGFile = ""
        End If
        Form1.LoadTheme()
        Form1.Invalidate()
        Me.Hide()
    End Sub
End Class
