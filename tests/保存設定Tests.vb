Public Class 保存設定Tests
    ' Opens 設定 from the main window's menu, as the program does, notes what it shows, flips
    ' every choice and closes it. Asserts run after the dialog has closed, so a failure can't
    ' hang its message loop.
    Private Sub 開いて切替(rom As Boolean, msg As Boolean, eep As Boolean)
        Dim forms = Global.GBA吸い出し2.My.MyProject.Forms
        Dim dlg = forms.保存設定
        Dim 表示 As Boolean() = Nothing
        Dim shown As EventHandler =
            Sub()
                表示 = {dlg.RadioButton_ROM_TITLE.Checked, dlg.RadioButton_DB_TITLE.Checked,
                        dlg.RadioButton_MSG_ON.Checked, dlg.RadioButton_MSG_OFF.Checked, dlg.CheckBox_EEPクロック.Checked}
                If rom Then dlg.RadioButton_DB_TITLE.Checked = True Else dlg.RadioButton_ROM_TITLE.Checked = True
                If msg Then dlg.RadioButton_MSG_OFF.Checked = True Else dlg.RadioButton_MSG_ON.Checked = True
                dlg.CheckBox_EEPクロック.Checked = Not eep
                dlg.BeginInvoke(New MethodInvoker(AddressOf dlg.Close))
            End Sub
        AddHandler dlg.Shown, shown
        forms.Form1.Show()
        forms.Form1.設定ToolStripMenuItem.PerformClick()
        RemoveHandler dlg.Shown, shown

        Assert.Equal({rom, Not rom, msg, Not msg, eep}, 表示)
        Dim s = Global.GBA吸い出し2.My.MySettings.Default
        Assert.Equal({Not rom, rom, Not msg, msg, Not eep}, {s.ROM_TITLE_TF, s.DB_TITLE_TF, s.MSG_ON_TF, s.MSG_OFF_TF, s.EEP_CLK})
    End Sub

    <Fact>
    Public Sub 設定を表示し閉じると保存する()
        Dim s = Global.GBA吸い出し2.My.MySettings.Default
        s.ROM_TITLE_TF = False
        s.MSG_ON_TF = False
        s.EEP_CLK = True
        開いて切替(False, False, True)
        開いて切替(True, True, False)
    End Sub
End Class
