''' <summary>
''' Exercises the program's start-up, help and patch screens end to end. Each test builds a fresh
''' ProgramFolder, writes any media or patch files into it before Run, so they exist when Form1
''' loads, then drives Form1 on its own UI thread and checks the resulting settings, text and list
''' order.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsSettingsThemeHelpAndListsMediaBySection()
        Dim Program As New ProgramFolder()
        ' VB array bounds are upper indexes, so these files hold 163,840, 262,144 and 8,192 zero
        ' bytes.
        File.WriteAllBytes(Program.Rom("GAME.DSK"), New Byte(163839) {})
        File.WriteAllBytes(Program.Rom("DATA.DDP"), New Byte(262143) {})
        File.WriteAllBytes(Program.Rom("PLAY.ROM"), New Byte(8191) {})
        Program.Run(
            Sub(Main)
                ' Default.ini was copied and read: its values differ from the designer's.
                Assert.True(File.Exists(Path.Combine(Program.Root, "Vadam-Settings.ini")))
                Assert.Equal(90, Main.TrackBar1.Value)
                Assert.True(Main.RadioButton8.Checked)
                Assert.Equal(Color.FromArgb(64, 64, 64).ToArgb(), Main.BackColor.ToArgb())
                Assert.Contains("Overview", Main.RichTextBox1.Text)
                Dim Items As List(Of String) = Main.ListBox1.Items.Cast(Of String)().ToList()
                Dim EosHeader As Integer = Items.FindIndex(Function(Item) Item.Contains("EOS (Bootable)"))
                Dim CartridgeHeader As Integer = Items.FindIndex(Function(Item) Item.Contains("CARTRIDGE"))
                ' Disk and DDP items must lie strictly between the EOS header and the CARTRIDGE
                ' header, hence the bounds one inside each header index.
                Assert.InRange(Items.IndexOf(Items.First(Function(Item) Item.EndsWith("?DSK"))), EosHeader + 1, CartridgeHeader - 1)
                Assert.InRange(Items.IndexOf(Items.First(Function(Item) Item.EndsWith("?DDP"))), EosHeader + 1, CartridgeHeader - 1)
                Assert.True(Items.IndexOf(Items.First(Function(Item) Item.EndsWith("?ROM"))) > CartridgeHeader)

                ' Raise calls OnClick as a user click would; afterwards the ROM item and its
                ' header must be gone while the disk stays.
                ProgramFolder.Raise(Main.CheckBox4, "Click")
                Assert.DoesNotContain(Main.ListBox1.Items.Cast(Of String)(), Function(Item) Item.EndsWith("?ROM") Or Item.Contains("CARTRIDGE"))
                Assert.Contains(Main.ListBox1.Items.Cast(Of String)(), Function(Item) Item.EndsWith("?DSK"))
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpButtonShowsItsPage()
        Dim Program As New ProgramFolder()
        Program.Run(
            Sub(Main)
                Main.TabControl1.SelectedIndex = 2
                Main.Button22.PerformClick()
                Assert.Contains("Supported Media", Main.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PatchBoxListsPatchesAndShowsTheirDescription()
        Dim Program As New ProgramFolder()
        File.WriteAllLines(Path.Combine(Program.Root, "Patches", "Smartbasic 1.0", "FASTLOAD.TXT"), {"[DESCRIPTION]", "Loads faster.", "[STARTING ADDRESS]", "1234"})
        Program.Run(
            Sub(Main)
                ProgramFolder.Raise(Main.Button33, "Click")
                ' The default instance is read on the same UI thread that Button33 used, so it is
                ' the box just shown.
                Dim Patches As Virtual_Evteno.BoxCustomSB1 = Virtual_Evteno.My.MyProject.Forms.BoxCustomSB1
                Assert.Equal({"FASTLOAD.TXT"}, Patches.ListBox3.Items.Cast(Of String)())
                Patches.ListBox3.SelectedIndex = 0
                ' Selecting the item must fill TextBox19 with the line under [DESCRIPTION], not
                ' the starting address.
                Assert.Equal("Loads faster.", Patches.TextBox19.Text)
            End Sub)
    End Sub

End Class
