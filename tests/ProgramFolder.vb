''' <summary>
''' A fresh copy of the built program's folder, which the program runs in. Each test's window
''' runs on a thread of its own, whose default form instances are its own.
''' </summary>
Public Class ProgramFolder
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "evteno-" & Guid.NewGuid().ToString("N"))
    ''' <summary>The text of each message box, closed as it opened.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        Dim Built As String = GetType(ProgramFolder).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyMetadataAttribute), False).Cast(Of Reflection.AssemblyMetadataAttribute)().First(Function(Item) Item.Key = "ProgramFolder").Value
        For Each Folder As String In {"Roms", "Temp", "Screenshots", "Snapshots", "Printer", "desc", "Patches/Smartbasic 1.0", "Adamem", "DOSBox-0.72", "Evteno Pics"}
            Directory.CreateDirectory(Path.Combine(Root, Folder))
        Next
        Dim Parts As New List(Of String) From {"Default.ini", "cmd.exe", "keyboard.exe", "Adamem/adamem.exe", "DOSBox-0.72/DosBox.exe"}
        Parts.AddRange(Directory.GetFiles(Path.Combine(Built, "Evteno Pics")).Select(Function(Picture) "Evteno Pics/" & Path.GetFileName(Picture)))
        For Each Part As String In Parts
            File.Copy(Path.Combine(Built, Part), Path.Combine(Root, Part))
        Next
    End Sub

    Public Function Rom(ByVal Name As String) As String
        Return Path.Combine(Root, "Roms", Name)
    End Function

    ''' <summary>
    ''' Starts the program in this folder as My.MyApplication does, shows Form1 and hands it to
    ''' Body; every form is closed afterwards.
    ''' </summary>
    Public Sub Run(ByVal Body As Action(Of Form1))
        Dim Failure As Exception = Nothing
        Dim Ui As New Thread(
            Sub()
                Dim Closer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler Closer.Tick, AddressOf CloseMessages
                Try
                    ChDir(Root)
                    Closer.Start()
                    Dim Main As Form1 = Virtual_Evteno.My.MyProject.Forms.Form1
                    Main.Show()
                    Application.DoEvents()
                    Body(Main)
                Catch Problem As Exception
                    Failure = Problem
                Finally
                    Closer.Stop()
                    For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        Open.Dispose()
                    Next
                End Try
            End Sub)
        Ui.SetApartmentState(ApartmentState.STA)
        Ui.Start()
        Ui.Join()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's action does, through its On... method.
    ''' </summary>
    Public Shared Sub Raise(ByVal Target As Control, ByVal EventName As String, Optional ByVal Args As EventArgs = Nothing)
        If Args Is Nothing Then Args = EventArgs.Empty
        Target.GetType().GetMethod("On" & EventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {Args.GetType()}, Nothing).Invoke(Target, {Args})
    End Sub

    ''' <summary>
    ''' Selects the list item of a media file by its name.
    ''' </summary>
    Public Shared Sub SelectMedia(ByVal Main As Form1, ByVal Name As String)
        Main.ListBox1.SelectedItem = Main.ListBox1.Items.Cast(Of String)().First(Function(Item) Mid(Item, 10).StartsWith(Name & " "))
    End Sub

    Private Sub CloseMessages(ByVal sender As Object, ByVal e As EventArgs)
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Open.GetType().Name = "MessageBoxForm" Then
                Messages.Add(Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Open))
                Open.Close()
            End If
        Next
    End Sub
End Class
