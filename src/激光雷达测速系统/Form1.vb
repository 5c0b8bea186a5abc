' Main window of the laser radar speed measurement program: loading the form sets Vel_e to "1",
' and the menu items open the About and frm_set forms or close this window.
Imports System.IO.Ports
Imports System.Threading.Thread
Imports Steema.TeeChart.Styles

Namespace 激光雷达测速系统
Public Class Form1
    Dim Vel_e As String '速度
    Dim Vel_n1, Vel_n2 As String
    Dim Ang_e As String
    Dim Alt_e As String
    Dim tmp_L_e As String
    Dim tmp_H_e As String
    Dim vol_e As String
    Dim State_e As String

    Dim H_bret As String  '航向角
    Dim H_pitch As String 'High byte
    Dim H_roll As String
    Dim H_alt As String 'High bite
    Dim TMP_L_t As String
    Dim TMP_H_t As String
    Dim V_bret As String
    Dim Tm_1 As Date
    Dim Tm_2 As Date
    Dim st_1 As Date
    Dim st_2 As Date
    Dim St_t As String '状态字触发报警
    Dim t1 As Integer '定时器1
    Dim T_jg As DateTime '绝对时间差
    ''' <summary>
    ''' Starts at 1.0 as a Single, so any arithmetic with it is done in single precision.
    ''' </summary>
    Dim flag_xed As Single = 1.0
    Dim data_r As Integer '数据采集长度
    Dim run_flag As Boolean

#Region "窗体加载"
    ''' <summary>
    ''' Runs once, when the form first loads and before it is shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Vel_e = "1"
    End Sub
#End Region
#Region "数据刷新"

#Region "菜单工具栏"
    Private Sub 关于AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于AToolStripMenuItem.Click
        ' Show is modeless, so this window stays usable while About is open.
        About.Show()
    End Sub

    Private Sub 工具TToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工具TToolStripMenuItem.Click
        frm_set.Show()
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        ' Close raises the FormClosing and FormClosed events, and a FormClosing handler can cancel
        ' it.
        Me.Close()
    End Sub

#End Region
    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion lets this handler omit the sender and e
    ''' parameters of the Tick event.
    ''' </summary>
    Private Sub Timer1_Tick() Handles Timer1.Tick

    End Sub

#End Region
#Region "关闭窗体操作提示"

#End Region


#Region "状态窗"
    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

#End Region

    Private Sub Option1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Option2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


#Region "MY"
    Private Function BuildCommand(ByVal e As String) As String
        Return Nothing
    End Function

    Private Function BuildDataFrame(ByVal e As String) As String
        Return Nothing
    End Function
#End Region
#Region "数据接受"
    ''' <summary>
    ''' With no Handles clause, this runs only if attached with AddHandler. SerialPort raises
    ''' DataReceived on a worker thread, so any control update made here needs Invoke.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs)

    End Sub


#End Region
#Region "FMS数据订制"
    ''' <summary>
    ''' Like the other option handlers, this has no Handles clause and runs only if attached to an
    ''' event elsewhere.
    ''' </summary>
    Private Sub FmsOption1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FmsOption2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FmsOption3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub FmsOption4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    Private Sub Option3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Option4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Option5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Option6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
End Namespace
