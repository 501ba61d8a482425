<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so each test starts with GBA_ROM and GBA_SAV pointing
''' at fresh temp files. Because the forms, the settings and the module buffers are shared, parallel
''' runs are turned off.
''' </summary>
Public Class ROM読込Tests
    ' "123456789" has the CRC-32 CBF43926.
    Private ReadOnly 検査データ As Byte() = Text.Encoding.ASCII.GetBytes("123456789")
    ''' <summary>
    ''' The standard CRC-32 check value for the ASCII bytes "123456789".
    ''' </summary>
    Private Const 検査CRC As String = "CBF43926"
    Private ReadOnly rom As String = Path.GetTempFileName()
    Private ReadOnly sav As String = Path.GetTempFileName()
    Private ReadOnly form As ROM読込

    Public Sub New()
        Environment.SetEnvironmentVariable("GBA_ROM", rom)
        Environment.SetEnvironmentVariable("GBA_SAV", sav)
        ' With no save file, the backup memory reads as FF until a test writes it.
        File.Delete(sav)
        ' A message box would wait for a click.
        Global.GBA吸い出し2.My.MySettings.Default.MSG_ON_TF = False
        Dim forms = Global.GBA吸い出し2.My.MyProject.Forms
        forms.Form1.Show()
        ' The click calls ROM読込.Show(), which creates the default instance that the tests drive.
        forms.Form1.ROM読込ToolStripMenuItem.PerformClick()
        form = forms.ROM読込
    End Sub

    Private Function リスト() As String()
        Return Global.GBA吸い出し2.My.MyProject.Forms.Form1.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
    End Function

    Private Sub 保存データ(adr As Integer, data As Byte())
        ' 128 KiB of FF with data placed at adr, covering both 64 KiB banks.
        Dim ram = Enumerable.Repeat(CByte(&HFF), &H20000).ToArray()
        data.CopyTo(ram, adr)
        File.WriteAllBytes(sav, ram)
    End Sub

    <Fact>
    Public Sub ROM読込はCRCとダンプを表示する()
        File.WriteAllBytes(rom, 検査データ)
        form.TextBox_ROM_ADDR.Text = "0"
        form.TextBox_ROM_SIZE.Text = "9"
        form.Button_ROM読込.PerformClick()
        Assert.Equal(検査CRC, form.Label_ROM_CRC.Text)
        ' The dump row, then the completion message and a blank line, in that order.
        Assert.Equal({"000000  31 32 33 34 35 36 37 38 39", "ROM読込完了", ""}, リスト())
    End Sub

    <Fact>
    Public Sub RAM読込は指定の番地から読む()
        保存データ(&H10, 検査データ)
        ' The text boxes take hexadecimal, so "10" means address &H10.
        form.TextBox_SRAM_ADDR.Text = "10"
        form.TextBox_SRAM_SIZE.Text = "9"
        form.TextBox_R_RAM_CNT1.Text = "0A"
        form.TextBox_R_RAM_CNT2.Text = "0F"
        form.Button_SRAM読込.PerformClick()
        Assert.Equal(検査CRC, form.Label_RAM_CRC.Text)
        Assert.Equal("000000  31 32 33 34 35 36 37 38 39", リスト()(0))
    End Sub

    <Fact>
    Public Sub RAM書込したものをRAM読込で読める()
        Dim w = Path.GetTempFileName()
        File.WriteAllBytes(w, 検査データ)
        Assert.True(ファイルを開く(w))
        ' Writes the 9 bytes loaded from w to &H100, which the read below must return unchanged.
        GBA_SRAM書込み256(&H100, 9, 2, &HF)
        form.TextBox_SRAM_ADDR.Text = "100"
        form.TextBox_SRAM_SIZE.Text = "9"
        form.Button_SRAM読込.PerformClick()
        Assert.Equal(検査CRC, form.Label_RAM_CRC.Text)
    End Sub

    <Fact>
    Public Sub バンク切替でFLASH読込の見るバンクが変わる()
        ' Bank 0 is filled with zeros rather than FF, so a read from it can't be mistaken for
        ' padding.
        Dim ram = Enumerable.Repeat(CByte(0), &H20000).ToArray()
        検査データ.CopyTo(ram, &H10000)
        File.WriteAllBytes(sav, ram)
        form.TextBox_FL_ADDR.Text = "0"
        form.TextBox_FL_SIZE.Text = "9"

        form.TextBox_BANK_NO.Text = "1"
        form.Button_BANK.PerformClick()
        ' Only the last two lines are checked, since earlier lines stay in the list.
        Assert.Equal({"BANK No 1", ""}, リスト().Skip(リスト().Length - 2))
        form.Button_FLASH読込.PerformClick()
        Assert.Equal(検査CRC, form.Label_FL_CRC.Text)

        form.TextBox_BANK_NO.Text = "0"
        form.Button_BANK.PerformClick()
        form.Button_FLASH読込.PerformClick()
        ' Switching back to bank 0 now reads the zeros.
        Assert.Equal(New Byte(8) {}, ReadData)
        ' The bank command is not stored as data.
        Assert.Equal(ram, File.ReadAllBytes(sav))
    End Sub

    <Fact>
    Public Sub リストクリアの有無()
        File.WriteAllBytes(rom, 検査データ)
        form.TextBox_ROM_SIZE.Text = "9"
        LIST_MSG("前の行")
        ' With CheckBox_CL off, earlier lines survive a read; with it on, they are cleared.
        form.CheckBox_CL.Checked = False
        form.Button_ROM読込.PerformClick()
        Assert.Equal("前の行", リスト()(0))
        form.CheckBox_CL.Checked = True
        form.Button_ROM読込.PerformClick()
        Assert.DoesNotContain("前の行", リスト())
    End Sub

    ' Transfers go in blocks of &H8000 (reads) and 256 (writes); a length that is neither a
    ' multiple nor shorter than a block must come through whole.
    <Fact>
    Public Sub 区切りをまたぐ転送()
        ' The pattern repeats every 251 bytes, which matches neither block size, so a block
        ' landing at the wrong offset would change the data.
        Dim data = Enumerable.Range(0, &H8123).Select(Function(i) CByte((i * 7) Mod 251)).ToArray()
        File.WriteAllBytes(rom, data)
        form.TextBox_ROM_ADDR.Text = "0"
        form.TextBox_ROM_SIZE.Text = "8123"
        form.Button_ROM読込.PerformClick()
        Assert.Equal(data, ReadData)

        WriteData = data.Take(&H1F3).ToArray()
        ' The write starts at &H20, so its 256-byte blocks are not aligned to the address.
        GBA_SRAM書込み256(&H20, &H1F3, 2, &HF)
        GBA_SRAM_READ8000(&H20, &H1F3, &HA, &HF)
        Assert.Equal(WriteData, ReadData)
    End Sub
End Class
