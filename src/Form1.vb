Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Theme As Integer = 1
    Public DrawIt As Integer = 0
    Public Back As Integer = 0


    Public DDP1 As String = ""
    Public DDP2 As String = ""
    Public DDP3 As String = ""
    Public DDP4 As String = ""

    Public LDrive1 As String = ""
    Public LDrive2 As String = ""
    Public LDrive3 As String = ""
    Public LDrive4 As String = ""

    Public stuff4(24) As Byte
    ''' <summary>
    ''' The bound is the last index, so this holds 1474561 zero bytes, one more than 1474560.
    ''' </summary>
    Public MediaNew(1474560) As Byte

    Public FileNoPath As String = ""
    Public ScrollSkip As Integer = 0
    ''' <summary>
    ''' CurDir is read when the form is constructed, so both paths follow the working directory at
    ''' that moment.
    ''' </summary>
    Public RomBrowse As String = CurDir() & "\Roms\"
    Public RomDefault As String = CurDir() & "\Roms\"

    Public DriveTrigger As Integer = 0

    Public CompleteName(8) As String
    Public ScreenShotArray(25) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer creates no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
