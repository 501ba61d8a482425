''' <summary>
''' Click handlers that read a GBA cartridge's ROM, SRAM or flash, write a save file to SRAM, or
''' select a flash bank, each taking its parameters from hexadecimal text boxes. The read handlers
''' fill the shared ReadData buffer through the cartridge routines, show a CRC of it, and can dump
''' the buffer. The write handler does the same with WriteData. Each handler can clear Form1's log
''' list first and reports its result through LIST_MSG.
''' </summary>
Public Class ROM読込
    Private Sub Button_ROM読込_Click(sender As Object, e As EventArgs) Handles Button_ROM読込.Click
        '-------------------------------------------------GBAカートリッジからデータ(ＲＯＭ)の読み込み
        Dim adr As Integer = CInt("&H" & TextBox_ROM_ADDR.Text)
        ' Each box is read as hexadecimal by prefixing "&H", so "8000" gives 32768; a blank or
        ' non-hex entry makes CInt throw before any cartridge access.
        Dim siz As Integer = CInt("&H" & TextBox_ROM_SIZE.Text)

        If CheckBox_CL.Checked = True Then
            Form1.ListView1.Items.Clear()
        End If

        GBA_ROM_READ8000(adr, siz)

        ' The CRC covers the whole of ReadData as the read routine left it, indices 0 to Length-1.
        Label_ROM_CRC.Text = CRC計算(ReadData, 0, ReadData.Length - 1)

        If CheckBox_ダンプ表示.Checked Then
            ダンプ表示2(0, siz)
        End If
        LIST_MSG("ROM読込完了")
        LIST_MSG("")
    End Sub

    Private Sub Button_SRAM読込_Click(sender As Object, e As EventArgs) Handles Button_SRAM読込.Click
        '-------------------------------------------------GBAカートリッジからデータ(ＳＲＡＭ)の読み込み
        Dim adr As Integer = CInt("&H" & TextBox_SRAM_ADDR.Text)
        Dim siz As Integer = CInt("&H" & TextBox_SRAM_SIZE.Text)

        Dim t1 As Integer = CInt("&H" & TextBox_R_RAM_CNT1.Text)
        ' These two extra hex values go to the SRAM read routine together with address and size.
        Dim t2 As Integer = CInt("&H" & TextBox_R_RAM_CNT2.Text)

        If CheckBox_CL.Checked = True Then
            Form1.ListView1.Items.Clear()
        End If

        GBA_SRAM_READ8000(adr, siz, t1, t2)

        Label_RAM_CRC.Text = CRC計算(ReadData, 0, ReadData.Length - 1)

        If CheckBox_ダンプ表示.Checked Then
            ダンプ表示2(0, siz)
        End If
        LIST_MSG("RAM読込完了")
        LIST_MSG("")
    End Sub

    Private Sub Button_RAM書込_Click(sender As Object, e As EventArgs) Handles Button_RAM書込.Click
        Dim adr As Integer = CInt("&H" & TextBox_RAM_W_ADDR.Text)
        Dim siz As Integer = CInt("&H" & TextBox_RAM_W_SIZE.Text)

        Dim t1 As Integer = CInt("&H" & TextBox_W_RAM_CNT1.Text)
        Dim t2 As Integer = CInt("&H" & TextBox_W_RAM_CNT2.Text)

        ' Nothing is written unless ファイルを開く returns True.
        If ファイルを開く("") = True Then
            ' Resizes the buffer to exactly siz bytes, cutting off longer file data or
            ' zero-padding shorter data, so the CRC and the write cover the same span; siz "8000"
            ' gives indices 0 to 7FFF.
            ReDim Preserve WriteData(siz - 1)
            Label_RAM_W_CRC.Text = CRC計算(WriteData, 0, WriteData.Length - 1)

            LIST_MSG("セーブデータ：書込開始")

            GBA_SRAM書込み256(adr, siz, t1, t2)

            LIST_MSG("RAM読込完了")
            LIST_MSG("")


        End If

    End Sub

    Private Sub Button_FLASH読込_Click(sender As Object, e As EventArgs) Handles Button_FLASH読込.Click
        '-------------------------------------------------GBAカートリッジからデータ(ＦＬＡＳＨ)の読み込み
        Dim adr As Integer = CInt("&H" & TextBox_FL_ADDR.Text)
        Dim siz As Integer = CInt("&H" & TextBox_FL_SIZE.Text)

        Dim t1 As Integer = CInt("&H" & TextBox_FL_CNT1.Text)
        Dim t2 As Integer = CInt("&H" & TextBox_FL_CNT2.Text)

        If CheckBox_CL.Checked = True Then
            Form1.ListView1.Items.Clear()
        End If

        GBA_FLASH512_READ8000(adr, siz)

        Label_FL_CRC.Text = CRC計算(ReadData, 0, ReadData.Length - 1)

        LIST_MSG("FL読込完了")
        LIST_MSG("")

        If CheckBox_ダンプ表示.Checked Then
            ダンプ表示2(0, siz)
        End If
    End Sub

    Private Sub Button_BANK_Click(sender As Object, e As EventArgs) Handles Button_BANK.Click
        ' The bank is entered in hex but logged in decimal, so "1A" selects and reports bank 26.
        Dim BANK_NO As Integer = CInt("&H" & TextBox_BANK_NO.Text)
        GBA_FLASH_BANK(BANK_NO)
        LIST_MSG("BANK No " & BANK_NO)
        LIST_MSG("")
    End Sub
End Class
