''' <summary>
''' Stand-in for the board's driver DLL and for the board itself: neither is to be had here.
''' Boards have ids 0 to 15, and board N is plugged in while a file tusbdifN.txt exists in the
''' working folder. The file's first line holds the board's 16 input lines as a hexadecimal word
''' (A5C3); an empty file means all low. Every call returns 0 on success and 1 on failure, and
''' each successful Open, Close, Dir or Write prints a line such as "TUSBDIF 1 Low_Dir 01".
''' </summary>
Public Module TUSBDIF

    ' Per board: whether it is open, and the four bytes it was last sent.
    Private Opened(15) As Boolean
    Private Regs(15, 3) As Byte
    Private Const LowDir As Integer = 0, HighDir As Integer = 1, LowOut As Integer = 2, HighOut As Integer = 3

    Private Function BoardFile(ByVal id As Short) As String
        Return "tusbdif" & id & ".txt"
    End Function

    Private Function Plugged(ByVal id As Short) As Boolean
        Return id >= 0 AndAlso id <= 15 AndAlso IO.File.Exists(BoardFile(id))
    End Function

    Private Function Ready(ByVal id As Short) As Boolean
        Return Plugged(id) AndAlso Opened(id)
    End Function

    ' Keeps a byte sent to an open, plugged-in board and prints it.
    Private Function Send(ByVal id As Short, ByVal reg As Integer, ByVal name As String, ByVal dat As Byte) As Short
        If Not Ready(id) Then Return 1
        Regs(id, reg) = dat
        Console.WriteLine("TUSBDIF {0} {1} {2:X2}", id, name, dat)
        Return 0
    End Function

    ' A board opens with every channel an input and every output level 0.
    Public Function Tusbdif_Device_Open(ByVal id As Short) As Short
        If Not Plugged(id) Then Return 1
        Opened(id) = True
        Regs(id, LowDir) = 0 : Regs(id, HighDir) = 0 : Regs(id, LowOut) = 0 : Regs(id, HighOut) = 0
        Console.WriteLine("TUSBDIF {0} Device_Open", id)
        Return 0
    End Function

    ' Fails for a board that is not open or is unplugged, but releases it either way.
    Public Function Tusbdif_Device_Close(ByVal id As Short) As Short
        Dim wasReady As Boolean = Ready(id)
        If id >= 0 AndAlso id <= 15 Then Opened(id) = False
        If Not wasReady Then Return 1
        Console.WriteLine("TUSBDIF {0} Device_Close", id)
        Return 0
    End Function

    Public Function Tusbdif_Low_Dir(ByVal id As Short, ByVal dat As Byte) As Short
        Return Send(id, LowDir, "Low_Dir", dat)
    End Function

    Public Function Tusbdif_High_Dir(ByVal id As Short, ByVal dat As Byte) As Short
        Return Send(id, HighDir, "High_Dir", dat)
    End Function

    Public Function Tusbdif_LowByte_Write(ByVal id As Short, ByVal dat As Byte) As Short
        Return Send(id, LowOut, "LowByte_Write", dat)
    End Function

    Public Function Tusbdif_HighByte_Write(ByVal id As Short, ByVal dat As Byte) As Short
        Return Send(id, HighOut, "HighByte_Write", dat)
    End Function

    ' An input channel reads its line from the file; an output channel reads the level it drives.
    Public Function Tusbdif_Word_Read(ByVal id As Short, ByRef word As Integer) As Short
        If Not Ready(id) Then Return 1
        Dim lines() As String = IO.File.ReadAllLines(BoardFile(id))
        Dim inputs As Integer = 0
        If lines.Length > 0 AndAlso lines(0).Trim() <> "" Then inputs = Convert.ToInt32(lines(0).Trim(), 16)
        Dim dirs As Integer = CInt(Regs(id, HighDir)) << 8 Or Regs(id, LowDir)
        Dim outs As Integer = CInt(Regs(id, HighOut)) << 8 Or Regs(id, LowOut)
        word = (inputs And Not dirs) Or (outs And dirs)
        Return 0
    End Function
End Module
