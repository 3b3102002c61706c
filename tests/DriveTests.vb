''' <summary>
''' Boots and ejects media through the main form and checks what each run leaves behind. Before each
''' test the constructor writes a 160-block game disk and a 256-block data pack into Roms, and
''' LoadBoth puts them into the two drives. A test then presses a boot or eject control and inspects
''' adamem.cfg, the screenshots, the printer output, the saved states and the images themselves. The
''' emulator reads that cfg and writes its printer and state files from it. Listed reads back which
''' media the list still offers.
''' </summary>
Public Class DriveTests
    Private ReadOnly Program As New ProgramFolder()
    ''' <summary>
    ''' Seeds 3 and 4 give the two images different contents. The disk is written linear, since
    ''' these tests only compare it whole.
    ''' </summary>
    Private ReadOnly Game() As Byte = Media.Filled(163840, 3)
    Private ReadOnly Data() As Byte = Media.Filled(262144, 4)

    Public Sub New()
        File.WriteAllBytes(Program.Rom("GAME.DSK"), Game)
        File.WriteAllBytes(Program.Rom("DATA.DDP"), Data)
    End Sub

    ''' <summary>
    ''' Loads GAME.DSK into LDrive1 (Button18) and DATA.DDP into DDP1 (Button11), with the
    ''' loading animation off.
    ''' </summary>
    Private Sub LoadBoth(ByVal Main As Form1)
        Main.CheckBox8.Checked = True
        ProgramFolder.SelectMedia(Main, "DATA")
        Main.Button11.PerformClick()
        ProgramFolder.SelectMedia(Main, "GAME")
        Main.Button18.PerformClick()
    End Sub

    ''' <summary>
    ''' Each list entry carries the media's base name from its tenth character up to the first
    ''' space, so GAME.DSK is found as GAME.
    ''' </summary>
    Private Function Listed(ByVal Main As Form1) As List(Of String)
        Return Main.ListBox1.Items.Cast(Of String)().Select(Function(Item) Mid(Item, 10).Split(" "c)(0)).ToList()
    End Function

    <Fact>
    Public Sub BootRunsTheEmulatorAndFilesWhatItLeaves()
        Program.Run(
            Sub(Main)
                LoadBoth(Main)
                Assert.Equal({"DATA.DDP", "GAME.DSK"}, {Main.TextBox4.Text, Main.TextBox8.Text})
                ' Media held in a drive leave the list until they are ejected.
                Assert.DoesNotContain(Listed(Main), Function(Item) Item.StartsWith("GAME") Or Item.StartsWith("DATA"))
                ' Button2 turns gray only when no drive holds media, as the eject test checks at
                ' its end.
                Assert.NotEqual(Color.Gray, Main.Button2.BackColor)

                Main.Button2.PerformClick()
                Assert.Empty(Program.Messages)
                ' The boot writes adamem.cfg beside the emulator, which reads it before its own
                ' arguments and opens each media it names. Here those are copies under C:\Temp
                ' named after the drives.
                Dim Config() As String = File.ReadAllLines(Path.Combine(Program.Root, "Adamem", "adamem.cfg"))
                Assert.Contains("-tapea C:\Temp\DDP1.DDP", Config)
                Assert.Contains("-da C:\Temp\LDrive1.DSK", Config)
                Assert.Contains("-cpuspeed 90", Config)
                Assert.Contains("-printer C:\Printer\evteno.txt", Config)
                ' The images in Roms must come back byte for byte, because the emulator was given
                ' the copies.
                Assert.Equal(Game, File.ReadAllBytes(Program.Rom("GAME.DSK")))
                Assert.Equal(Data, File.ReadAllBytes(Program.Rom("DATA.DDP")))
                ' Temp must hold only the emulator's screenshot ADAMEM.B00. The picture is
                ' expected filed in Screenshots under the media's name and a three-digit counter.
                Assert.Equal({"ADAMEM.B00"}, Directory.GetFiles(Path.Combine(Program.Root, "Temp")).Select(Function(Name) Path.GetFileName(Name)))
                Assert.True(File.Exists(Path.Combine(Program.Root, "Screenshots", "GAME.DSK-000.png")))
                Dim Printout() As String = File.ReadAllLines(Path.Combine(Program.Root, "Printer", "Printer Output-000.wri"))
                ' The emulator writes one Booted line to its printer file for each media it
                ' opened, two here. That file is expected filed as Printer Output-000.wri.
                Assert.Equal(2, Printout.Length)
                Assert.True(Main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteProtectedBootKeepsTheImageHeader()
        Program.Run(
            Sub(Main)
                LoadBoth(Main)
                ' With CheckBox30 on, the first three bytes of the image, its header, must stay as
                ' written.
                Main.CheckBox30.Checked = True
                Main.Button2.PerformClick()
                Assert.Empty(Program.Messages)
                Assert.Equal(Game.Take(3), File.ReadAllBytes(Program.Rom("GAME.DSK")).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveStateIsFiledUnderTheBootMedia()
        Program.Run(
            Sub(Main)
                LoadBoth(Main)
                ' CheckBox32 off with CheckBox31 on gives the emulator -autosnap 1, so it saves
                ' its state beside the first media with the .SNP extension. That state is expected
                ' filed as GAME.DSK.STATE in Snapshots.
                Main.CheckBox32.Checked = False
                Main.CheckBox31.Checked = True
                Main.Button2.PerformClick()
                Assert.Contains("-autosnap 1", File.ReadAllLines(Path.Combine(Program.Root, "Adamem", "adamem.cfg")))
                Assert.True(File.Exists(Path.Combine(Program.Root, "Snapshots", "GAME.DSK.STATE")))
                ' CheckBox31 is cleared after the boot, so the snapshot test sets it again before
                ' each boot.
                Assert.False(Main.CheckBox31.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub SnapshotModeFilesAStateThatTheNextBootOffersAndLoads()
        Program.Run(
            Sub(Main)
                LoadBoth(Main)
                Dim Box As Virtual_Evteno.BoxSapshots = Virtual_Evteno.My.MyProject.Forms.BoxSapshots
                Dim Offered As New List(Of String)
                Dim Counted As New List(Of Integer)
                ' Each boot shows the box again; its first item is chosen and Start pressed.
                AddHandler Box.VisibleChanged,
                    Sub()
                        If Not Box.Visible Then Exit Sub
                        ' Offered and Counted keep the first item and the item count of each
                        ' showing of the box, indexed by boot.
                        Offered.Add(Box.ListBox1.Items(0))
                        Counted.Add(Box.ListBox1.Items.Count)
                        Box.ListBox1.SelectedIndex = 0
                        ' BeginInvoke queues the Start press so that it runs after VisibleChanged
                        ' has returned and the box is up.
                        Box.BeginInvoke(New MethodInvoker(AddressOf Box.Button2.PerformClick))
                    End Sub
                Main.CheckBox32.Checked = True
                Main.CheckBox31.Checked = True
                Main.Button2.PerformClick()
                ' The first state saved for GAME.DSK gets the counter 000, and the next boot files
                ' 001.
                Dim Filed As String = Path.Combine(Program.Root, "Snapshots", "GAME.DSK.000.SNP")
                Assert.True(File.Exists(Filed))
                Assert.True(Main.Enabled)

                ' A media whose name begins with this one's has snapshots of its own.
                File.WriteAllText(Path.Combine(Program.Root, "Snapshots", "GAME.DSK.DSK.007.SNP"), "other")
                Main.CheckBox31.Checked = True
                Main.Button2.PerformClick()
                ' Only one snapshot is offered. GAME.DSK.DSK.007.SNP also starts with GAME.DSK but
                ' must be kept out of GAME.DSK's list.
                Assert.StartsWith("GAME.DSK.000.SNP ", Offered(1))
                Assert.Equal(1, Counted(1))
                ' The chosen state is copied to Temp\LDrive1X before the boot. The emulator, given
                ' that name with -snap, writes a Resumed line first and saves under LDrive1X.S00,
                ' which comes back filed as GAME.DSK.001.SNP.
                Assert.Equal(File.ReadAllBytes(Filed), File.ReadAllBytes(Path.Combine(Program.Root, "Temp", "LDrive1X")))
                Assert.StartsWith("Resumed C:\Temp\LDrive1X: ", File.ReadAllLines(Path.Combine(Program.Root, "Snapshots", "GAME.DSK.001.SNP"))(0))
                Assert.True(Main.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub CartridgeBootsThroughItsButton()
        ' An 8192-byte ROM, whose size the printer line at the end must report.
        File.WriteAllBytes(Program.Rom("PLAY.ROM"), New Byte(8191) {})
        Program.Run(
            Sub(Main)
                Main.CheckBox8.Checked = True
                ProgramFolder.SelectMedia(Main, "PLAY")
                ' Button18 is disabled for a ROM, so Button23 does the boot.
                Assert.False(Main.Button18.Enabled)
                Main.Button23.PerformClick()
                Assert.Empty(Program.Messages)
                ' The launch line in Vadam.cfg passes the copy C:\Temp\CART.ROM to the emulator
                ' with -cv.
                Assert.Contains("C:\adamem\adamem -cv C:\Temp\CART.ROM", File.ReadAllLines(Path.Combine(Program.Root, "Vadam.cfg")))
                Assert.True(File.Exists(Path.Combine(Program.Root, "Screenshots", "PLAY.ROM-000.png")))
                Assert.Equal({"Booted C:\Temp\CART.ROM: 8192 bytes"}, File.ReadAllLines(Path.Combine(Program.Root, "Printer", "Printer Output-000.wri")))
                Assert.Contains("PLAY", Listed(Main))
            End Sub)
    End Sub

    <Fact>
    Public Sub EjectingDrivesListsTheirMediaAgain()
        Program.Run(
            Sub(Main)
                LoadBoth(Main)
                ' Clicking the drive's text box ejects only LDrive1: GAME returns to the list
                ' while DATA stays in DDP1.
                ProgramFolder.Raise(Main.TextBox8, "Click")
                Assert.Equal("", Main.LDrive1)
                Assert.Equal("", Main.TextBox8.Text)
                Assert.Contains("GAME", Listed(Main))
                Assert.DoesNotContain("DATA", Listed(Main))
                ' The eject area ejects every drive.
                Main.ClickX = 450 : Main.ClickY = 180
                ' UnLoadDrives is called directly, with the point set just above.
                Main.UnLoadDrives()
                Assert.Equal("", Main.DDP1)
                Assert.Contains("DATA", Listed(Main))
                ' With every drive empty, Button2 is gray.
                Assert.Equal(Color.Gray, Main.Button2.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub MissingMediaEndsInTheLaunchErrorAndShowsTheForm()
        Program.Run(
            Sub(Main)
                LoadBoth(Main)
                ' The image is deleted after loading, so the boot must end in the launch-error
                ' message with the main form shown again.
                File.Delete(Program.Rom("GAME.DSK"))
                Main.Button2.PerformClick()
                Assert.Contains(Program.Messages, Function(Message) Message.StartsWith("This program has encountered an error in the launch routine"))
                Assert.True(Main.Visible)
            End Sub)
    End Sub

End Class
