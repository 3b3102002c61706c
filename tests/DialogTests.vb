''' <summary>
''' Drives the program's dialog boxes from its main form inside Program.Run. Each test presses the
''' buttons that open a box, fills the box's controls and presses its action button. It then checks
''' the files under Program.Root, the texts gathered in Program.Messages and the main form's state.
''' xUnit builds a new instance of the class for each test, so each test gets its own ProgramFolder
''' from the field.
''' </summary>
Public Class DialogTests
    Private ReadOnly Program As New ProgramFolder()

    <Fact>
    Public Sub BlankMediaMakesAnImageOfTheChosenSizeAndRefusesAnEmptyName()
        Program.Run(
            Sub(Main)
                ' Button.PerformClick only clicks a control that can be selected, so the tab
                ' holding the button is brought forward first.
                Main.TabControl1.SelectedIndex = 1
                Main.Button57.PerformClick()
                Dim Box As Virtual_Evteno.BoxBlankMedia = Virtual_Evteno.My.MyProject.Forms.BoxBlankMedia
                ' Pressed with the name box still empty, the box must refuse with a single message
                ' and leave Roms empty.
                Box.Button1.PerformClick()
                Assert.Equal({"Enter a name for the new media."}, Program.Messages)
                Assert.Empty(Directory.GetFiles(Path.Combine(Program.Root, "Roms")))
                Box.TextBox1.Text = "BLANK"
                Box.Button1.PerformClick()
                ' New Byte(163839) is 163840 zero bytes, 160 blocks of 1024, so the new image must
                ' be exactly that size and all zero.
                Assert.Equal(New Byte(163839) {}, File.ReadAllBytes(Program.Rom("BLANK.DSK")))
                ' The new image must also join the media list, whose DSK entries end in "?DSK".
                Assert.Contains(Main.ListBox1.Items.Cast(Of String)(), Function(Item) Item.EndsWith("?DSK"))
            End Sub)
    End Sub

    <Fact>
    Public Sub BlockCopyWritesBlocksIntoTheDiskAndNothingPastTheEnd()
        ' Different seeds give the two images different bytes, so a copied block can be told from
        ' the one it replaced.
        Dim Data() As Byte = Media.Filled(262144, 5)
        Dim Game() As Byte = Media.Filled(163840, 6)
        File.WriteAllBytes(Program.Rom("DATA.DDP"), Data)
        ' The disk is written in its stored, interleaved order, while the data pack stays linear.
        File.WriteAllBytes(Program.Rom("GAME.DSK"), Media.Interleave(Game))
        Program.Run(
            Sub(Main)
                Main.CheckBox8.Checked = True
                ProgramFolder.SelectMedia(Main, "DATA")
                Main.Button11.PerformClick()
                ProgramFolder.SelectMedia(Main, "GAME")
                Main.Button18.PerformClick()
                Main.Button24.PerformClick()
                Main.Button62.PerformClick()
                Dim Box As Virtual_Evteno.BoxBlockCopy = Virtual_Evteno.My.MyProject.Forms.BoxBlockCopy
                Assert.False(Box.RadioButton2.Enabled)
                Box.RadioButton1.Checked = True
                Box.RadioButton13.Checked = True
                Assert.Equal({"DATA.DDP", "256K", "GAME.DSK", "160K"}, {Box.TextBox1.Text, Box.TextBox2.Text, Box.TextBox3.Text, Box.TextBox4.Text})
                ' Source block 159 and destination block 159 with a count of 2 would write blocks
                ' 159 and 160, but a 160-block disk ends at block 159. The copy must be refused
                ' (Label7) and leave the disk as it was.
                Box.NumericUpDown1.Value = 159
                Box.NumericUpDown2.Value = 159
                Box.NumericUpDown3.Value = 2
                Box.Button67.PerformClick()
                Assert.True(Box.Label7.Visible)
                Assert.Equal(Media.Interleave(Game), File.ReadAllBytes(Program.Rom("GAME.DSK")))

                ' Blocks 3 and 4 of the pack go to blocks 10 and 11 of the disk, since the count
                ' of 2 set above still holds.
                Box.NumericUpDown1.Value = 3
                Box.NumericUpDown2.Value = 10
                Box.Button67.PerformClick()
                Assert.True(Box.Label6.Visible)
                Assert.Equal(1, Main.Mes)
                ' The expected disk applies the same copy to the linear bytes and then interleaves
                ' them, so the program must write the blocks in the disk's stored order.
                Array.Copy(Data, 3 * 1024, Game, 10 * 1024, 2048)
                Assert.Equal(Media.Interleave(Game), File.ReadAllBytes(Program.Rom("GAME.DSK")))
            End Sub)
    End Sub

    <Fact>
    Public Sub ThemeBoxAppliesTheChosenTheme()
        Program.Run(
            Sub(Main)
                Main.TabControl1.SelectedIndex = 1
                Main.Button36.PerformClick()
                Dim Box As Virtual_Evteno.BoxColor = Virtual_Evteno.My.MyProject.Forms.BoxColor
                ' Theme 3 is chosen, so the form should take its colours from Evteno
                ' Pics\Theme3.dat and its wall picture from WALL3.BMP.
                Box.NumericUpDown1.Value = 3
                Box.Button1.PerformClick()
                ' ReadAllLines gives strings, and Color.FromArgb takes them through VB's implicit
                ' conversion to Integer.
                Dim Theme() As String = File.ReadAllLines(Path.Combine(Program.Root, "Evteno Pics", "Theme3.dat"))
                ' The form's own colour is the last triple of the file.
                Assert.Equal(Color.FromArgb(Theme(Theme.Length - 3), Theme(Theme.Length - 2), Theme(Theme.Length - 1)), Main.BackColor)
                Assert.EndsWith("WALL3.BMP", Main.BGFile)
                Assert.Equal(3, Main.Theme)
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedSettingsAndThemeAreReadBackAtTheNextStart()
        Program.Run(
            Sub(Main)
                ' Each setting is given a value it can be recognised by after the restart.
                Main.NumericUpDown1.Value = 4
                Main.TrackBar1.Value = 50
                Main.Theme = 2
                Main.LoadTheme()
                Main.ListBox1.BackColor = Color.FromArgb(1, 2, 3)
                Main.TabControl1.SelectedIndex = 1
                ' Button29 saves the settings, and disposing the form makes the next use of
                ' My.Forms.Form1 build a new instance.
                Main.Button29.PerformClick()
                Assert.Equal({"Your Settings Have Been Saved."}, Program.Messages)
                Main.Dispose()

                Dim Restarted As Form1 = Virtual_Evteno.My.MyProject.Forms.Form1
                Assert.NotSame(Main, Restarted)
                ' Show raises the new form's Load, and the saved values are expected to be read
                ' back by then.
                Restarted.Show()
                Assert.Equal(4D, Restarted.NumericUpDown1.Value)
                Assert.Equal(50, Restarted.TrackBar1.Value)
                Assert.Equal(2, Restarted.Theme)
                Assert.Equal(Color.FromArgb(1, 2, 3), Restarted.ListBox1.BackColor)
                ' The tab page colour is compared with the first form's, which theme 2 had set,
                ' not with a fixed value.
                Assert.Equal(Main.TabPage1.BackColor, Restarted.TabPage1.BackColor)
            End Sub)
    End Sub

End Class
