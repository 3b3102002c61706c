''' <summary>
''' EOS media made by the tests: block 0 for boot, a one-block directory in block 1 (the
''' volume, BOOT, DIRECTORY, the files, BLOCKS LEFT, 26 bytes each) and the files from block 2.
''' </summary>
Public Class Media
    ''' <summary>
    ''' One file for Eos to lay out. Deleted sets the deleted bit, so the entry stays in the
    ''' directory but is marked.
    ''' </summary>
    Public Class EosFile
        Public Name As String
        Public Data() As Byte
        Public Deleted As Boolean
    End Class

    ''' <summary>
    ''' Blocks gives the image size in 1024-byte blocks, and Disk returns the image in stored order.
    ''' Files are placed in turn from block 2, so their blocks must fit in the image. The single
    ''' directory block holds 39 entries of 26 bytes, and four of those are fixed.
    ''' </summary>
    Public Shared Function Eos(ByVal Blocks As Integer, ByVal Disk As Boolean, ByVal ParamArray Files() As EosFile) As Byte()
        Dim Image(Blocks * 1024 - 1) As Byte
        Dim Entry As Integer = 1024
        Dim NextBlock As Integer = 2
        ' Each entry is laid out as follows. The name is ended by Chr(3), so names of up to 11
        ' characters fit before the attribute at +12. The start block takes four bytes at +13, the
        ' block count is written twice at +17 and +19, and the bytes used in the last block go at
        ' +21.
        Dim Write = Sub(Name As String, Attribute As Byte, Start As Integer, Count As Integer, LastBytes As Integer)
                        Text.Encoding.ASCII.GetBytes(Name & Chr(3)).CopyTo(Image, Entry)
                        Image(Entry + 12) = Attribute
                        BitConverter.GetBytes(Start).CopyTo(Image, Entry + 13)
                        BitConverter.GetBytes(CUShort(Count)).CopyTo(Image, Entry + 17)
                        BitConverter.GetBytes(CUShort(Count)).CopyTo(Image, Entry + 19)
                        BitConverter.GetBytes(CUShort(LastBytes)).CopyTo(Image, Entry + 21)
                        Entry += 26
                    End Sub
        Write("TESTVOL", 0, 0, Blocks, 0)
        Write("BOOT", 32, 0, 1, 1024)
        Write("DIRECTORY", 32, 1, 1, 1024)
        For Each Item As EosFile In Files
            ' The block count is rounded up and at least one. For 1500 bytes it is (1500 + 1023) \
            ' 1024 = 2, with 1500 - 1024 = 476 bytes in the last block. An empty file takes one
            ' block with 0 in it.
            Dim Count As Integer = Math.Max(1, (Item.Data.Length + 1023) \ 1024)
            Item.Data.CopyTo(Image, NextBlock * 1024)
            ' Live files get attribute 64 and deleted ones 64 Or 4 = 68.
            Write(Item.Name, If(Item.Deleted, CByte(64 Or 4), CByte(64)), NextBlock, Count, Item.Data.Length - (Count - 1) * 1024)
            NextBlock += Count
        Next
        ' BLOCKS LEFT starts at the first unused block and counts all the blocks after it.
        Write("BLOCKS LEFT", 0, NextBlock, Blocks - NextBlock, 0)
        If Disk Then Return Interleave(Image)
        Return Image
    End Function

    ''' <summary>
    ''' A disk's stored order: in each 4096-byte group, sectors 1 and 5 and sectors 3 and 7 of
    ''' 512 bytes trade places.
    ''' </summary>
    Public Shared Function Interleave(ByVal Linear() As Byte) As Byte()
        Dim Stored() As Byte = Linear.Clone()
        ' Only whole 4096-byte groups are swapped, and a shorter tail keeps the clone's order.
        ' Since the pairs only trade places, applying Interleave twice gives the input back. For
        ' example, byte 512 goes to 2560.
        For Group As Integer = 0 To Linear.Length - 4096 Step 4096
            For Each Pair As Integer() In {New Integer() {1, 5}, New Integer() {5, 1}, New Integer() {3, 7}, New Integer() {7, 3}}
                Array.Copy(Linear, Group + Pair(0) * 512, Stored, Group + Pair(1) * 512, 512)
            Next
        Next
        Return Stored
    End Function

    Public Shared Function Filled(ByVal Length As Integer, ByVal Seed As Integer) As Byte()
        ' (7 * Index + Seed) Mod 251 repeats every 251 bytes, which divides neither 512 nor 1024.
        ' So any sector or block moved out of place shows a different pattern.
        Return Enumerable.Range(0, Length).Select(Function(Index) CByte((Index * 7 + Seed) Mod 251)).ToArray()
    End Function
End Class
