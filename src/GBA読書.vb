''' <summary>
''' Keeps the buffers that cartridge transfers share: every read replaces ReadData, and SRAM writes
''' take their bytes from WriteData, which ファイルを開く loads. ROM, SRAM and FLASH reads all go through
''' 読込8000 in blocks of at most &amp;H8000 bytes, while SRAM writes go in 256-byte blocks. SRAM
''' reads and writes are bracketed by the switch messages, which appear only when MSG_ON_TF is set.
''' A FLASH read sees whichever bank the last GBA_FLASH_BANK call selected, so the switch must come
''' first. Progress and dumps go to Form1.ListView1.
''' </summary>
Module GBA読書
    Public ReadData As Byte() = {}
    Public WriteData As Byte() = {}

    Private ReadOnly リーダー As New USBReader()

    Private Const ダイオードOFF As String = "SRAM/FRAMの読書は電源/ダイオードスイッチを「③ダイオードOFF」にしてください。"
    Private Const ダイオードON As String = "読書完了後は電源/ダイオードスイッチを「①ダイオードON」にしてください。"

    Public Sub LIST_MSG(msg As String)
        ' EnsureVisible scrolls the list so that the newest line stays in view.
        Form1.ListView1.Items.Add(msg).EnsureVisible()
    End Sub

    '-------------------------------------------------ReadDataの16進ダンプ(1行16バイト、先頭にアドレス)
    Public Sub ダンプ表示2(start As Integer, size As Integer)
        Form1.ListView1.BeginUpdate()
        ' Example: start 0 and size 9 give one row, "000000  31 32 … 39". The two spaces come from
        ' the trailing space after the address plus the space before each byte, and Math.Min cuts
        ' the last row short.
        For adr = start To start + size - 1 Step 16
            Dim s As String = adr.ToString("X6") & " "
            For i = adr To Math.Min(adr + 15, start + size - 1)
                s &= " " & ReadData(i).ToString("X2")
            Next
            LIST_MSG(s)
        Next
        Form1.ListView1.EndUpdate()
    End Sub

    '-------------------------------------------------CRC-32(多項式EDB88320)、16進8桁
    Public Function CRC計算(data As Byte(), first As Integer, last As Integer) As String
        ' The register starts at all ones and is inverted at the end. Bytes first to last, both
        ' inclusive, are used, so "123456789" gives CBF43926.
        Dim crc As UInteger = &HFFFFFFFFUI
        For i = first To last
            crc = crc Xor data(i)
            For k = 1 To 8
                crc = If((crc And 1UI) <> 0, (crc >> 1) Xor &HEDB88320UI, crc >> 1)
            Next
        Next
        Return (Not crc).ToString("X8")
    End Function

    '-------------------------------------------------ファイルをWriteDataに読み込む(""ならダイアログで選ぶ)
    Public Function ファイルを開く(path As String) As Boolean
        ' An empty path opens a dialog. Cancelling returns False and leaves WriteData as it was.
        If path = "" Then
            Using dlg As New OpenFileDialog()
                If dlg.ShowDialog() <> DialogResult.OK Then Return False
                path = dlg.FileName
            End Using
        End If
        WriteData = IO.File.ReadAllBytes(path)
        Return True
    End Function

    Public Sub GBA_ROM_READ8000(adr As Integer, siz As Integer)
        読込8000(adr, siz, Function(a, n) リーダー.ReadROM(a, n))
    End Sub

    Public Sub GBA_SRAM_READ8000(adr As Integer, siz As Integer, t1 As Integer, t2 As Integer)
        ダイオード(ダイオードOFF)
        読込8000(adr, siz, Function(a, n) リーダー.ReadRAM(a, n, t1, t2))
        ダイオード(ダイオードON)
    End Sub

    Public Sub GBA_SRAM書込み256(adr As Integer, siz As Integer, t1 As Integer, t2 As Integer)
        ダイオード(ダイオードOFF)
        ' Bytes are taken from the start of WriteData, which must hold at least siz bytes.
        ' Example: siz &H1F3 goes as 256 bytes to adr, then &HF3 bytes to adr+&H100.
        For p = 0 To siz - 1 Step 256
            Dim blk(Math.Min(256, siz - p) - 1) As Byte
            Array.Copy(WriteData, p, blk, 0, blk.Length)
            リーダー.WriteRAM(adr + p, blk, t1, t2)
        Next
        ダイオード(ダイオードON)
    End Sub

    '-------------------------------------------------選択中のFLASHバンク(512Kbit)から読込
    Public Sub GBA_FLASH512_READ8000(adr As Integer, siz As Integer)
        読込8000(adr, siz, Function(a, n) リーダー.ReadRAM(a, n))
    End Sub

    '-------------------------------------------------FLASHバンク切替(AA→5555, 55→2AAA, B0→5555, バンク→0000)
    Public Sub GBA_FLASH_BANK(bank As Integer)
        リーダー.WriteRAM(&H5555, New Byte() {&HAA})
        リーダー.WriteRAM(&H2AAA, New Byte() {&H55})
        リーダー.WriteRAM(&H5555, New Byte() {&HB0})
        リーダー.WriteRAM(0, New Byte() {bank})
    End Sub

    ' siz bytes into ReadData, asking the reader for at most &H8000 bytes at a time.
    Private Sub 読込8000(adr As Integer, siz As Integer, 読出 As Func(Of Integer, Integer, Byte()))
        ' Sized afresh on each read. A siz of 0 leaves an empty array and no reader call.
        ReDim ReadData(siz - 1)
        For p = 0 To siz - 1 Step &H8000
            Dim n As Integer = Math.Min(&H8000, siz - p)
            ' 読出 must return at least n bytes. Example: siz &H8123 asks for &H8000 bytes, then
            ' &H123 at adr+&H8000.
            Array.Copy(読出(adr + p, n), 0, ReadData, p, n)
        Next
    End Sub

    ' The power/diode switch message that the settings dialog turns on and off.
    Private Sub ダイオード(msg As String)
        ' When the setting is off, no message box waits for a click.
        If My.Settings.MSG_ON_TF Then
            MessageBox.Show(msg)
        End If
    End Sub
End Module
