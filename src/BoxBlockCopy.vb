Public Class BoxBlockCopy

    ''' <summary>
    ''' The media in each drive, in the order of RadioButton1-8 (source) and RadioButton9-16
    ''' (destination): DDP1-4, then LDrive1-4.
    ''' </summary>
    Private Function DriveMedia() As String()
        Return New String() {Form1.DDP1, Form1.DDP2, Form1.DDP3, Form1.DDP4, Form1.LDrive1, Form1.LDrive2, Form1.LDrive3, Form1.LDrive4}
    End Function

    Private Function Choices(ByVal Destination As Boolean) As RadioButton()
        If Destination Then Return New RadioButton() {RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13, RadioButton14, RadioButton15, RadioButton16}
        Return New RadioButton() {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8}
    End Function

    ''' <summary>
    ''' The media of the checked drive, or "" when none is checked.
    ''' </summary>
    Private Function ChosenMedia(ByVal Destination As Boolean) As String
        Dim Drives() As RadioButton = Choices(Destination)
        Dim Loaded() As String = DriveMedia()
        For Drive As Integer = 0 To 7
            If Drives(Drive).Checked Then Return Loaded(Drive)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Swaps a disk's sectors between stored and block order (the swap is its own inverse); a
    ''' data pack's bytes are already in block order.
    ''' </summary>
    Private Function BlockOrder(ByVal Media As String, ByVal Bytes() As Byte) As Byte()
        If Form1.IsDataPack(UCase(Microsoft.VisualBasic.Right(Media, 3))) Then Return Bytes
        Return Form1.SwapSectors(Bytes)
    End Function

    ' Only drives that hold media can be chosen.
    Private Sub BoxBlockCopy_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim Loaded() As String = DriveMedia()
        Dim Sources() As RadioButton = Choices(False)
        Dim Destinations() As RadioButton = Choices(True)
        For Drive As Integer = 0 To 7
            Sources(Drive).Enabled = Loaded(Drive) <> ""
            Destinations(Drive).Enabled = Loaded(Drive) <> ""
        Next
    End Sub

    Private Sub Drive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged
        Dim Source As String = ChosenMedia(False)
        Dim Destination As String = ChosenMedia(True)
        TextBox1.Text = Source
        TextBox2.Text = ""
        If Source <> "" Then TextBox2.Text = FileLen(Form1.RomPath & Source) \ 1024 & "K"
        TextBox3.Text = Destination
        TextBox4.Text = ""
        If Destination <> "" Then TextBox4.Text = FileLen(Form1.RomPath & Destination) \ 1024 & "K"
    End Sub

    ''' <summary>
    ''' Copies NumericUpDown3 blocks of 1K from block NumericUpDown1 of the source to block
    ''' NumericUpDown2 of the destination, and writes the destination back with its interleave.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Dim Source As String = ChosenMedia(False)
        Dim Destination As String = ChosenMedia(True)
        Label6.Visible = False
        Label7.Visible = False
        If Source = "" Or Destination = "" Then
            Label7.Text = "Choose a source and a destination drive."
            Label7.Visible = True
            Exit Sub
        End If
        Dim SourceBytes() As Byte = BlockOrder(Source, My.Computer.FileSystem.ReadAllBytes(Form1.RomPath & Source))
        Dim DestinationBytes() As Byte = BlockOrder(Destination, My.Computer.FileSystem.ReadAllBytes(Form1.RomPath & Destination))
        Dim FirstByte As Integer = NumericUpDown1.Value * 1024
        Dim TargetByte As Integer = NumericUpDown2.Value * 1024
        Dim Length As Integer = NumericUpDown3.Value * 1024
        If FirstByte + Length > SourceBytes.Length Or TargetByte + Length > DestinationBytes.Length Then
            Label7.Text = "Those blocks run past the end of the media. Nothing was written."
            Label7.Visible = True
            Exit Sub
        End If
        Array.Copy(SourceBytes, FirstByte, DestinationBytes, TargetByte, Length)
        My.Computer.FileSystem.WriteAllBytes(Form1.RomPath & Destination, BlockOrder(Destination, DestinationBytes), False)
        Label6.Visible = True
        Button67.Enabled = False
        Form1.Mes = 1
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Me.Hide()
    End Sub
End Class
