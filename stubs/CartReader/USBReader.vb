' Stand-in for the USB cartridge reader, a device these machines lack. It models one cartridge:
' the ROM is the image file named by GBA_ROM (FF past its end or with no file); the backup memory
' is 128 KiB in two 64 KiB banks, kept in the file named by GBA_SAV (FF while there is none).
' The access counts that the real reader takes do nothing here.
Public Class USBReader
    Private Const 全容量 As Integer = &H20000
    ' The FLASH bank command: AA at 5555, 55 at 2AAA, B0 at 5555, then the bank number at 0000.
    Private ReadOnly バンク命令 As Integer(,) = {{&H5555, &HAA}, {&H2AAA, &H55}, {&H5555, &HB0}}
    Private 命令段 As Integer
    Private バンク As Integer

    Public Function ReadROM(adr As Integer, siz As Integer) As Byte()
        Dim rom As Byte() = ファイル("GBA_ROM", 0)
        Dim buf(siz - 1) As Byte
        For i = 0 To siz - 1
            buf(i) = If(adr + i < rom.Length, rom(adr + i), &HFF)
        Next
        Return buf
    End Function

    Public Function ReadRAM(adr As Integer, siz As Integer, Optional t1 As Integer = 0, Optional t2 As Integer = 0) As Byte()
        Dim ram As Byte() = ファイル("GBA_SAV", 全容量)
        Dim buf(siz - 1) As Byte
        For i = 0 To siz - 1
            buf(i) = ram(番地(adr + i))
        Next
        Return buf
    End Function

    Public Sub WriteRAM(adr As Integer, data As Byte(), Optional t1 As Integer = 0, Optional t2 As Integer = 0)
        Dim ram As Byte() = ファイル("GBA_SAV", 全容量)
        For i = 0 To data.Length - 1
            書込(ram, (adr + i) And &HFFFF, data(i))
        Next
        Dim path = Environment.GetEnvironmentVariable("GBA_SAV")
        If path <> "" Then File.WriteAllBytes(path, ram)
    End Sub

    ' A write stores its byte, but the bank command selects the bank instead. Bytes held back as
    ' the start of that command are stored after all once the sequence breaks.
    Private Sub 書込(ram As Byte(), adr As Integer, b As Byte)
        If 命令段 = 3 AndAlso adr = 0 Then
            バンク = b And 1
            命令段 = 0
            Return
        End If
        If 命令段 < 3 AndAlso adr = バンク命令(命令段, 0) AndAlso b = バンク命令(命令段, 1) Then
            命令段 += 1
            Return
        End If
        Dim 保留 = 命令段
        命令段 = 0
        For i = 0 To 保留 - 1
            ram(番地(バンク命令(i, 0))) = バンク命令(i, 1)
        Next
        If adr = バンク命令(0, 0) AndAlso b = バンク命令(0, 1) Then
            命令段 = 1
        Else
            ram(番地(adr)) = b
        End If
    End Sub

    Private Function 番地(adr As Integer) As Integer
        Return バンク * &H10000 + (adr And &HFFFF)
    End Function

    ' The file named by the environment variable, padded with FF to at least siz bytes.
    Private Function ファイル(name As String, siz As Integer) As Byte()
        Dim path = Environment.GetEnvironmentVariable(name)
        Dim data As Byte() = If(path <> "" AndAlso File.Exists(path), File.ReadAllBytes(path), New Byte() {})
        If data.Length >= siz Then Return data
        Dim buf(siz - 1) As Byte
        For i = 0 To siz - 1
            buf(i) = If(i < data.Length, data(i), &HFF)
        Next
        Return buf
    End Function
End Class
