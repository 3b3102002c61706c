''' <summary>
''' Lets the user browse patch files, build a list of chosen ones, and pick a palette color for
''' preview controls. Selecting a name in ListBox3 resets Form1.PatchArea to the patch folder.
''' ReadPatch then appends the name, opens that file under Form1.MyAppPath and shows its description
''' in TextBox19, while Button21 copies the name into ListBox4. Each palette button stores its color
''' in the shared Form1.EvtenoColor and calls SetCustomColors, which paints it onto the preview
''' parts picked by the checked options.
''' </summary>
Public Class BoxCustomSB1


    ''' <summary>
    ''' Paints Form1.EvtenoColor onto the preview part whose option is checked. If none of these five
    ''' options is checked, a palette click changes only EvtenoColor.
    ''' </summary>
    Public Sub SetCustomColors()
        ' Each option is tested on its own, so every checked option in this method gets the color
        ' in the same call, not just the first one found.
        If RadioButton17.Checked = True Then
            Label57.ForeColor = Form1.EvtenoColor
            Label58.ForeColor = Form1.EvtenoColor
            Label62.ForeColor = Form1.EvtenoColor
        End If

        ' The back color also covers Panel23, so the panel takes the same color as the three
        ' labels.
        If RadioButton16.Checked = True Then
            Label57.BackColor = Form1.EvtenoColor
            Label58.BackColor = Form1.EvtenoColor
            Label62.BackColor = Form1.EvtenoColor
            Panel23.BackColor = Form1.EvtenoColor
        End If
        If RadioButton19.Checked = True Then
            Label61.ForeColor = Form1.EvtenoColor
        End If
        If RadioButton20.Checked = True Then
            Label61.BackColor = Form1.EvtenoColor

        End If
        If RadioButton15.Checked = True Then
            Panel24.BackColor = Form1.EvtenoColor
        End If
    End Sub
    ''' <summary>
    ''' The caller must first set PatchArea to the folder alone, since the selected name is appended
    ''' to whatever is already there. The description is built by joining lines with no separators
    ''' until a [STARTING ADDRESS] line or the end of the file. For example, the lines
    ''' "[Description]", "Fast load", "[Starting Address]" leave TextBox19 holding "Fast load".
    ''' </summary>
    Public Sub ReadPatch()
        Form1.PatchArea = Form1.PatchArea + ListBox3.SelectedItem  ' tack on the unique portion of the path
        TextBox19.Text = ""
        Dim PatchLine As String
        Dim objReader As New System.IO.StreamReader(Form1.MyAppPath + Form1.PatchArea)
            Do
                PatchLine = objReader.ReadLine
                If PatchLine Is Nothing Then
                    Exit Do
                End If
                ' UCase makes the header match regardless of case, so "[Starting Address]" also
                ' ends the read.
                If UCase(PatchLine) = "[STARTING ADDRESS]" Then
                    Exit Do
                End If
                If UCase(PatchLine) = "[DESCRIPTION]" Then
                    ' Don't add to descript box'
                Else
                    TextBox19.Text = TextBox19.Text + PatchLine ' Add to description box
                End If
            Loop


        objReader.Close()
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' The path is reset to the folder first; without this, each new selection would append
        ' another name onto the previous file path.
        Form1.PatchArea = "\Patches\Smartbasic 1.0\"
        ReadPatch()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Duplicates are not checked, so pressing the button again adds the same name once more.
        If ListBox3.SelectedItem IsNot Nothing Then
            ListBox4.Items.Add(ListBox3.SelectedItem)
        End If

    End Sub


    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' Hiding keeps the form instance, so the lists, text and chosen color remain when the form
        ' is shown again.
        Me.Hide()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Like every palette button below, this writes the shared color first, because
        ' SetCustomColors reads Form1.EvtenoColor rather than taking a parameter.
        Form1.EvtenoColor = Color.FromArgb(68, 100, 56)
        SetCustomColors()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Form1.EvtenoColor = Color.FromArgb(0, 0, 0)
        SetCustomColors()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Form1.EvtenoColor = Color.FromArgb(124, 204, 108)
        SetCustomColors()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Form1.EvtenoColor = Color.FromArgb(92, 76, 252)
        SetCustomColors()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Form1.EvtenoColor = Color.FromArgb(128, 112, 252)
        SetCustomColors()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Form1.EvtenoColor = Color.FromArgb(180, 96, 68)
        SetCustomColors()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Form1.EvtenoColor = Color.FromArgb(92, 200, 236)
        SetCustomColors()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Form1.EvtenoColor = Color.FromArgb(212, 104, 72)
        SetCustomColors()
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Form1.EvtenoColor = Color.FromArgb(248, 140, 108)
        SetCustomColors()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Form1.EvtenoColor = Color.FromArgb(192, 204, 64)
        SetCustomColors()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Form1.EvtenoColor = Color.FromArgb(208, 216, 116)
        SetCustomColors()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Form1.EvtenoColor = Color.FromArgb(60, 156, 44)
        SetCustomColors()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Form1.EvtenoColor = Color.FromArgb(180, 100, 196)
        SetCustomColors()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Form1.EvtenoColor = Color.FromArgb(204, 204, 204)
        SetCustomColors()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' The color stays in Form1.EvtenoColor after this call, so other code that reads it sees
        ' the last palette choice.
        Form1.EvtenoColor = Color.FromArgb(252, 252, 252)
        SetCustomColors()
    End Sub
End Class
