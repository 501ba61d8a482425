''' <summary>
''' Copies three stored preferences into the form's controls when it loads, and writes them back
''' when it closes. The title choice and the message choice are each a pair of radio buttons. On
''' load, each pair is set from a single flag.
''' </summary>
Public Class 保存設定

    Private Sub 保存設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.ROM_TITLE_TF Then   'ラジオボタンのチェック
            RadioButton_ROM_TITLE.Checked = True
        Else
            RadioButton_DB_TITLE.Checked = True
        End If
        'SRAM/FRAM読書時の電源/ダイオードスイッチ ON/OFF メッセージ
        If My.Settings.MSG_ON_TF Then
            RadioButton_MSG_ON.Checked = True
        Else
            RadioButton_MSG_OFF.Checked = True
        End If

        If My.Settings.EEP_CLK Then
            CheckBox_EEPクロック.Checked = True
        Else
            CheckBox_EEPクロック.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' This runs on every close, so all three settings are written whether or not anything changed.
    ''' Each radio pair stores two opposite flags, so exactly one flag of each pair is True.
    ''' </summary>
    Private Sub 保存設定_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If RadioButton_ROM_TITLE.Checked Then
            My.Settings.ROM_TITLE_TF = True
            My.Settings.DB_TITLE_TF = False
        Else
            My.Settings.ROM_TITLE_TF = False
            My.Settings.DB_TITLE_TF = True
        End If

        If RadioButton_MSG_ON.Checked Then
            My.Settings.MSG_ON_TF = True
            My.Settings.MSG_OFF_TF = False
        Else
            My.Settings.MSG_ON_TF = False
            My.Settings.MSG_OFF_TF = True
        End If

        If CheckBox_EEPクロック.Checked Then
            My.Settings.EEP_CLK = True
        Else
            My.Settings.EEP_CLK = False
        End If


    End Sub
End Class
