Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Theme starts at 1 while DrawIt and PrinterLowered start at 0; fields below with no
    ''' initializer start at 0 for numbers and Nothing for strings and arrays, not "".
    ''' </summary>
    Public Theme As Integer = 1
    Public DrawIt As Integer = 0
    Public PrinterLowered As Integer = 0


    Public DDP1 As String = ""
    Public DDP2 As String = ""
    Public DDP3 As String = ""
    Public DDP4 As String = ""

    Public LDrive1 As String = ""
    Public LDrive2 As String = ""
    Public LDrive3 As String = ""
    Public LDrive4 As String = ""

    ''' <summary>
    ''' The bound is the last index, so SavedHeaders holds 25 zero bytes, indexes 0 through 24.
    ''' </summary>
    Public SavedHeaders(24) As Byte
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
    ''' <summary>
    ''' RomDefault starts as the same path as RomBrowse, and assigning a new string to one later
    ''' leaves the other unchanged.
    ''' </summary>
    Public RomDefault As String = CurDir() & "\Roms\"

    Public DriveTrigger As Integer = 0

    ''' <summary>
    ''' CompleteName holds 9 strings and ScreenShotArray 26, and each element starts as Nothing
    ''' rather than an empty string.
    ''' </summary>
    Public CompleteName(8) As String
    Public ScreenShotArray(25) As String

    Public RomPath As String = ""
    Public NameOnly As String = ""
    Public Exten As String = ""
    Public MediaType As String = ""
    Public Cartridge As String = ""
    Public BootItem As String = ""
    Public BootDrive As String = ""
    Public BootFile As String = ""
    Public FileSource As String = ""
    Public FileDest As String = ""
    Public HeaderSlot As Integer
    ''' <summary>
    ''' These three arrays have no bounds, so they stay Nothing until an array is assigned, and
    ''' reading Length or an index before then throws.
    ''' </summary>
    Public MediaBytes() As Byte
    Public StoredBytes() As Byte
    Public StagedBytes() As Byte
    Public StartBlock As Integer
    Public EditLength As Integer
    Public DrawByte As Integer
    Public RowByte As Integer
    Public Block As String = ""
    Public FixAscii As String = ""
    Public BlockAscii As Integer
    Public BlockByte As Integer
    Public CursorX As Integer
    Public CursorY As Integer
    Public MoveX As Integer
    Public MoveY As Integer
    Public Move2X As Integer
    Public Move2Y As Integer
    Public PW As Integer
    Public PH As Integer
    Public DriveDestX As Integer
    Public DriveDestY As Integer
    Public DriveToLoad As Integer
    ''' <summary>
    ''' One As clause types every name in the list, so CAT1 through CAT6 are all Integer; the same
    ''' holds for ColorR, ColorG and ColorB.
    ''' </summary>
    Public CAT1, CAT2, CAT3, CAT4, CAT5, CAT6 As Integer
    Public ScrollPosition As Integer
    Public Oldname As String = ""
    Public Newname As String = ""
    Public MediaChangeType As String = ""
    Public ColorR, ColorG, ColorB As Integer
    Public ThemeItem As String = ""
    ''' <summary>
    ''' Color is a structure, so until assigned this holds Color.Empty, which is not the same as any
    ''' named color.
    ''' </summary>
    Public EvtenoColor As Color
    Public ListSelected As String = ""
    Public PatchArea As String = ""
    Public LoadSnapShot As String = ""
    Public CountShot As Integer
    Public DriveCount As String = ""
    Public ScreenShot As String = ""
    Public crblock As Integer
    Public BinCount As Integer
    Public PicYStart As Integer
    Public DisplayDeleted As Integer
    Public Mes As Integer

    ' Read and written by BoxMediaConverter.
    Public MediaKind As Integer
    Public NewMediaKind As Integer
    Public OldSize As Integer
    Public NewSize As Integer
    Public EOScheck As Integer
    Public BasicStart As Integer
    Public PatchLocation As Integer
    Public DefaultDrive As Integer
    Public BlocksLeft As Integer
    Public BlocksUsed As Integer
    Public BlocksLeftLocation As Integer

    ''' <summary>
    ''' Field initializers run before this body, so the ROM paths and fixed arrays already exist
    ''' when InitializeComponent builds the controls.
    ''' </summary>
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
        ' The base call runs whether or not disposing is True, so the form's own resources are
        ' released either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
