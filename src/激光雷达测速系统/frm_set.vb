Namespace 激光雷达测速系统
Public Class frm_set

    Private Sub btn_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_close.Click
        '关闭窗体
        Me.Close()
    End Sub


    Private Sub btn_Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        '保存当前设置
        WriteIni("SetUp", "Port", C_comb.Text)
        WriteIni("SetUp", "Baudrate", C_BTL.Text)
        WriteIni("SetUp", "DataBits", C_SJW.Text)
        WriteIni("SetUp", "StopBits", C_TZW.Text)
        WriteIni("SetUp", "Parity", C_XYW.Text)
    End Sub


    ''' <summary>
    ''' Uses the same SetUp section and key names as btn_Save_Click; renaming either side stops the
    ''' saved choice from coming back.
    ''' </summary>
    Private Sub frm_set_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '读取前一次通信设置，作为默认显示

        C_comb.Text = ReadIni("SetUp", "Port")
        C_BTL.Text = ReadIni("SetUp", "Baudrate")
        C_SJW.Text = ReadIni("SetUp", "DataBits")
        C_TZW.Text = ReadIni("SetUp", "StopBits")
        C_XYW.Text = ReadIni("SetUp", "Parity")

    End Sub
End Class
End Namespace
