''' <summary>
''' Reads, edits, renames, copies, deletes and converts EOS media through the main form. Before each
''' test the constructor writes GAME.DSK, a 160-block disk in stored order from Media.Eos. It holds
''' HELLO (1500 bytes in blocks 2-3) and a deleted OLD in block 4. Tests select media in the list,
''' then check the directory rows that Rows reads, the files in Roms and desc, and the messages
''' shown. UseConverter opens the media converter on one image and hands it to the test while it is
''' on screen.
''' </summary>
Public Class MediaTests
    ''' <summary>
    ''' 1500 bytes make two blocks with 476 in the last, which both the listing and the export must
    ''' reflect.
    ''' </summary>
    Private ReadOnly Hello() As Byte = Media.Filled(1500, 1)
    Private ReadOnly Program As New ProgramFolder()

    Public Sub New()
        ' OLD takes block 4, so BLOCKS LEFT starts at block 5 and counts 155.
        File.WriteAllBytes(Program.Rom("GAME.DSK"), Media.Eos(160, True, New Media.EosFile With {.Name = "HELLO", .Data = Hello}, New Media.EosFile With {.Name = "OLD", .Data = Media.Filled(100, 2), .Deleted = True}))
    End Sub

    ''' <summary>
    ''' ListBox2 holds the directory rows of the selected media.
    ''' </summary>
    Private Function Rows(ByVal Main As Form1) As List(Of String)
        Return Main.ListBox2.Items.Cast(Of String)().ToList()
    End Function

    <Fact>
    Public Sub SelectingADiskShowsItsTypeSizeLoadButtonsAndDirectory()
        Program.Run(
            Sub(Main)
                ' Selecting list index 0 must show no directory rows and leave the type box
                ' hidden.
                Main.ListBox1.SelectedIndex = 0
                Assert.Empty(Rows(Main))
                Assert.False(Main.ComboBox1.Visible)

                ProgramFolder.SelectMedia(Main, "GAME")
                Assert.Equal("GAME.DSK", Main.NameOnly)
                ' The image must be typed as a bootable EOS disk of 160K, loadable only through
                ' Button18 and not through Button11 or Button23.
                Assert.Equal("Bootable: Disk - EOS", Main.ComboBox1.SelectedItem)
                Assert.Equal("160K", Main.TextBox3.Text)
                Assert.True(Main.Button18.Enabled)
                Assert.False(Main.Button11.Enabled)
                Assert.False(Main.Button23.Enabled)
                Dim Listing As List(Of String) = Rows(Main)
                ' Row 0 names the volume from the first directory entry.
                Assert.Equal("    Volume: TESTVOL", Listing(0))
                Dim HelloRow As String = Listing.Single(Function(Row) Row.Contains("HELLO"))
                ' The fixed columns show 02, 002 and 0476: HELLO starts at block 2, spans 2 blocks
                ' and has 1500 - 1024 = 476 bytes in its last block.
                Assert.Equal({"02", "002", "0476"}, {Mid(HelloRow, 5, 2), Mid(HelloRow, 21, 3), Mid(HelloRow, 33, 4)})
                Assert.DoesNotContain(Listing, Function(Row) Row.Contains("OLD"))
                ' Deleted entries are left out, and the last row offers to show them.
                Assert.Equal("(Click to display deleted)", Listing.Last())
                ' The values the converter reads: HELLO's 2 blocks and the BLOCKS LEFT entry.
                Assert.Equal({2, 155, 1024 + 5 * 26 + 17}, {Main.BlocksUsed, Main.BlocksLeft, Main.BlocksLeftLocation})

                ' Selecting that last row lists the directory again with OLD included and marked
                ' with an asterisk.
                Main.ListBox2.SelectedIndex = Listing.Count - 1
                Assert.Contains(Rows(Main), Function(Row) Row.Contains("OLD") And Row.Contains("*"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickingAFileRowExportsItsBytes()
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                ' HELLO lies in blocks 2 and 3, bytes 2048-4095, which are sectors 4 to 7 of the
                ' first 4096-byte group. Sectors 5 and 7 are stored swapped with 1 and 3. The
                ' export must undo that and cut the last block to 476 bytes to equal Hello.
                Main.ListBox2.SelectedIndex = Rows(Main).FindIndex(Function(Row) Row.Contains("HELLO"))
                Assert.Equal(Hello, File.ReadAllBytes(Path.Combine(Program.Root, "Virtual Evteno.wri")))
            End Sub)
    End Sub

    <Fact>
    Public Sub ByteEditorSavesAnEditInTheStoredOrder()
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                ' Row 0 opens the byte editor on the image.
                Main.ListBox2.SelectedIndex = 0
                Assert.True(Main.RichTextBox3.Visible)
                ' Row 24, column 6 is byte 512, the first of sector 1, which a disk stores at 2560.
                Main.ClickX = 6 : Main.ClickY = 24
                Main.CalcPosition()
                Main.TextBox2.Text = "77"
                ' ApplyLastEdit takes the value typed into TextBox2 at the position CalcPosition
                ' found, and Button10 writes the image back.
                Main.ApplyLastEdit()
                Main.Button10.PerformClick()
                Dim Stored() As Byte = File.ReadAllBytes(Program.Rom("GAME.DSK"))
                Assert.Equal(77, Stored(2560))
                ' The save must neither grow nor shrink the 163840-byte image.
                Assert.Equal(163840, Stored.Length)

                ' A kilobyte entry past the end of the image, however large, is refused.
                Main.TextBox21.Text = "99999999"
                ' 99999999 kilobytes is far past the image's 160, and the refusal must be the only
                ' message.
                Main.Button54.PerformClick()
                Assert.Equal({"That block does not exist!"}, Program.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangingTheTypeRenamesTheImageAndItsNotes()
        File.WriteAllText(Path.Combine(Program.Root, "desc", "GAME.DSK.rtf"), "{\rtf1 notes}")
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                ' Choosing the non-booting EOS type and raising SelectionChangeCommitted, as a
                ' user's choice does, must rename GAME.DSK to GAME.DS2. Its notes file in desc
                ' must follow.
                Main.ComboBox1.SelectedItem = "No Boot : Disk - EOS"
                ProgramFolder.Raise(Main.ComboBox1, "SelectionChangeCommitted")
                Assert.True(File.Exists(Program.Rom("GAME.DS2")))
                Assert.False(File.Exists(Program.Rom("GAME.DSK")))
                Assert.True(File.Exists(Path.Combine(Program.Root, "desc", "GAME.DS2.rtf")))
            End Sub)
    End Sub

    <Fact>
    Public Sub RenameMovesTheImageAndItsNotes()
        File.WriteAllText(Path.Combine(Program.Root, "desc", "GAME.DSK.rtf"), "{\rtf1 notes}")
        File.WriteAllBytes(Program.Rom("OTHER.DSK"), New Byte(163839) {})
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                ' Button24 opens the media menu and Button61 the rename box, which starts with the
                ' name without its extension.
                Main.Button24.PerformClick()
                Main.Button61.PerformClick()
                Dim Box As Virtual_Evteno.BoxRename = Virtual_Evteno.My.MyProject.Forms.BoxRename
                Assert.Equal("GAME", Box.TextBox1.Text)
                ' A name that is taken leaves the image under its own name.
                Box.TextBox1.Text = "OTHER"
                ' OTHER.DSK exists already, so the rename must give one message and leave both
                ' images as they were.
                Box.Button26.PerformClick()
                Assert.Single(Program.Messages)
                Assert.Equal({"GAME.DSK", "OTHER.DSK"}, Directory.GetFiles(Path.Combine(Program.Root, "Roms")).Select(Function(Name) Path.GetFileName(Name)).OrderBy(Function(Name) Name))

                Main.Button61.PerformClick()
                Box.TextBox1.Text = "QUEST"
                ' A free name must move both the image and its notes in desc, after which Button61
                ' is disabled.
                Box.Button26.PerformClick()
                Assert.True(File.Exists(Program.Rom("QUEST.DSK")))
                Assert.False(File.Exists(Program.Rom("GAME.DSK")))
                Assert.True(File.Exists(Path.Combine(Program.Root, "desc", "QUEST.DSK.rtf")))
                Assert.False(Main.Button61.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub CopyMakesASecondImage()
        File.WriteAllText(Program.Rom("NOTES.TEXT"), "notes")
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                Main.Button24.PerformClick()
                Main.Button63.PerformClick()
                Dim Box As Virtual_Evteno.BoxCopy = Virtual_Evteno.My.MyProject.Forms.BoxCopy
                Box.TextBox23.Text = "COPY"
                Box.Button65.PerformClick()
                ' The copy must match byte for byte, keep the .DSK extension and join the list as
                ' COPY.
                Assert.Equal(File.ReadAllBytes(Program.Rom("GAME.DSK")), File.ReadAllBytes(Program.Rom("COPY.DSK")))
                Assert.Contains(Main.ListBox1.Items.Cast(Of String)(), Function(Item) Mid(Item, 10).StartsWith("COPY "))

                ' An extension that isn't three letters long is kept whole.
                ProgramFolder.SelectMedia(Main, "NOTES")
                Main.Button24.PerformClick()
                Main.Button63.PerformClick()
                Assert.Equal("NOTES", Box.TextBox23.Text)
                Box.TextBox23.Text = "MEMO"
                Box.Button65.PerformClick()
                ' MEMO takes the whole .TEXT extension and the same contents.
                Assert.Equal("notes", File.ReadAllText(Program.Rom("MEMO.TEXT")))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteKeyAsksThenYesDeletesTheImage()
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                ' Raising KeyDown with Keys.Delete must ask first: Panel11 shows and the list
                ' stays disabled until Button27 answers yes.
                ProgramFolder.Raise(Main.ListBox1, "KeyDown", New KeyEventArgs(Keys.Delete))
                Assert.True(Main.Panel11.Visible)
                Assert.False(Main.ListBox1.Enabled)
                Main.Button27.PerformClick()
                Assert.False(File.Exists(Program.Rom("GAME.DSK")))
                ' After the delete, no DSK entry remains and the list is enabled again.
                Assert.DoesNotContain(Main.ListBox1.Items.Cast(Of String)(), Function(Item) Item.EndsWith("?DSK"))
                Assert.True(Main.ListBox1.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' Opens the converter on a media from its menu; Use picks the options and presses a button.
    ''' The box is shown again for each conversion.
    ''' </summary>
    Private Sub UseConverter(ByVal Main As Form1, ByVal Name As String, ByVal Use As Action(Of Virtual_Evteno.BoxMediaConverter))
        ProgramFolder.SelectMedia(Main, Name)
        Dim Converter As Virtual_Evteno.BoxMediaConverter = Virtual_Evteno.My.MyProject.Forms.BoxMediaConverter
        ' Shown starts as Nothing so the lambda can name itself and remove its own handler. Each
        ' call therefore acts on one showing only, and a later call adds a fresh handler.
        Dim Shown As EventHandler = Nothing
        Shown = Sub()
                    If Not Converter.Visible Then Exit Sub
                    RemoveHandler Converter.VisibleChanged, Shown
                    ' Use runs while the box is on screen, so it can read the box's labels and
                    ' press its buttons.
                    Use(Converter)
                End Sub
        ' The handler must be in place before Button60, because the box is shown during that
        ' click.
        AddHandler Converter.VisibleChanged, Shown
        Main.Button24.PerformClick()
        Main.Button60.PerformClick()
    End Sub

    <Fact>
    Public Sub ConverterTurnsADataPackIntoA160kDisk()
        ' The pack is written in linear order because Disk is False. Raw has bytes but no EOS
        ' directory.
        Dim Pack() As Byte = Media.Eos(256, False, New Media.EosFile With {.Name = "HELLO", .Data = Hello})
        File.WriteAllBytes(Program.Rom("DATA.DDP"), Pack)
        Dim Raw() As Byte = Media.Filled(262144, 8)
        File.WriteAllBytes(Program.Rom("RAW.DDP"), Raw)
        Program.Run(
            Sub(Main)
                ' An image that can't be opened shows no EOS directory, and Cancel closes the box.
                Using Locked As New FileStream(Program.Rom("DATA.DDP"), FileMode.Open, FileAccess.Read, FileShare.Read)
                    UseConverter(Main, "DATA",
                        Sub(Converter)
                            Assert.Equal("No EOS Directory", Converter.Label4.Text)
                            Converter.Button56.PerformClick()
                        End Sub)
                End Using

                UseConverter(Main, "DATA",
                    Sub(Converter)
                        ' RadioButton28 picks the 160K disk target and Button55 starts the
                        ' conversion.
                        Converter.RadioButton28.Checked = True
                        Converter.Button55.PerformClick()
                    End Sub)
                ' The pack is replaced by DATA.DSK under the same base name.
                Assert.False(File.Exists(Program.Rom("DATA.DDP")))
                ' Interleave only swaps sector pairs, so applying it to the stored disk gives back
                ' linear order to compare with Pack.
                Dim Disk() As Byte = Media.Interleave(File.ReadAllBytes(Program.Rom("DATA.DSK")))
                Assert.Equal(163840, Disk.Length)
                ' BLOCKS LEFT becomes 160 less HELLO's 2 blocks, 1 directory block and block 0.
                Pack(1024 + 4 * 26 + 17) = 156
                ' The disk is the pack's first 160 blocks, so HELLO and the directory carry over
                ' and everything past block 159 is dropped.
                Assert.Equal(Pack.Take(163840), Disk)
                Assert.Contains("The conversion is complete", Program.Messages)
                Assert.True(Main.Enabled)

                ' With no EOS directory there is no free count to update, and the disk is still
                ' written in the stored order.
                UseConverter(Main, "RAW",
                    Sub(Converter)
                        Converter.RadioButton28.Checked = True
                        Converter.Button55.PerformClick()
                    End Sub)
                ' The expected disk is Raw's first 163840 bytes, interleaved, with nothing
                ' patched.
                Assert.Equal(Media.Interleave(Raw.Take(163840).ToArray()), File.ReadAllBytes(Program.Rom("RAW.DSK")))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConverterGrowsTheDirectoryOfA320kDisk()
        Dim Large() As Byte = Media.Filled(250 * 1024, 9)
        ' LARGE fills blocks 2 to 251 of a 320-block disk. That leaves room for one more directory
        ' block within the pack's 256 blocks.
        File.WriteAllBytes(Program.Rom("BIG.DSK"), Media.Eos(320, True, New Media.EosFile With {.Name = "LARGE", .Data = Large}))
        Program.Run(
            Sub(Main)
                UseConverter(Main, "BIG",
                    Sub(Converter)
                        ' RadioButton29 picks the data-pack target, and CheckBox1 with
                        ' NumericUpDown1 = 2 gives the two-block directory the checks below
                        ' expect.
                        Converter.RadioButton29.Checked = True
                        Converter.CheckBox1.Checked = True
                        Converter.NumericUpDown1.Value = 2
                        ' A media named as the data pack would be is there already.
                        File.WriteAllBytes(Program.Rom("BIG.DDP"), New Byte(262143) {})
                        Converter.Button55.PerformClick()
                    End Sub)
                ' Renaming to BIG.DDP fails on the existing file, so the converted 256-block image
                ' stays under BIG.DSK and the zero-filled BIG.DDP is left alone.
                Assert.StartsWith("The media could not be renamed to BIG.DDP", Program.Messages(0))
                Assert.Equal("The conversion is complete", Program.Messages(1))
                Dim Pack() As Byte = File.ReadAllBytes(Program.Rom("BIG.DSK"))
                Assert.Equal(262144, Pack.Length)
                ' Everything after the directory moves up one block, to the end of the image.
                Assert.Equal(Large, Pack.Skip(3 * 1024).Take(Large.Length))
                Assert.Equal(New Byte(1023) {}, Pack.Skip(2048).Take(1024))
                ' Offset 1095 is 1076 + 19, the second count field of the DIRECTORY entry, now 2.
                ' Offset 1024 + 3 * 26 + 13 is LARGE's start block, now 3.
                Assert.Equal({2, 3}, {Pack(1095), Pack(1024 + 3 * 26 + 13)})
                ' 256 less LARGE's 250 blocks, 2 directory blocks and block 0.
                Assert.Equal(3, Pack(1024 + 4 * 26 + 17))
                Assert.Equal(New Byte(262143) {}, File.ReadAllBytes(Program.Rom("BIG.DDP")))
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedNotesShowAgainForTheMedia()
        Program.Run(
            Sub(Main)
                ProgramFolder.SelectMedia(Main, "GAME")
                Main.RichTextBox2.Text = "A fine game"
                ' A KeyPress is raised as typing would raise one, then Button1 saves the notes to
                ' desc\GAME.DSK.rtf.
                ProgramFolder.Raise(Main.RichTextBox2, "KeyPress", New KeyPressEventArgs("e"c))
                Main.Button1.PerformClick()
                Assert.True(File.Exists(Path.Combine(Program.Root, "desc", "GAME.DSK.rtf")))
                Main.RichTextBox2.Text = ""
                ' Clearing the selection and choosing GAME again must load the saved notes back
                ' into RichTextBox2.
                Main.ListBox1.ClearSelected()
                ProgramFolder.SelectMedia(Main, "GAME")
                Assert.Contains("A fine game", Main.RichTextBox2.Text)
            End Sub)
    End Sub

End Class
