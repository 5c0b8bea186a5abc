Namespace 激光雷达测速系统
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_set
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_Save = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.C_XYW = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.C_TZW = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.C_SJW = New System.Windows.Forms.ComboBox()
        Me.C_BTL = New System.Windows.Forms.ComboBox()
        Me.C_comb = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.btn_close = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_Save)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.C_XYW)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.C_TZW)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.C_SJW)
        Me.GroupBox1.Controls.Add(Me.C_BTL)
        Me.GroupBox1.Controls.Add(Me.C_comb)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btn_close)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 243)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btn_Save
        '
        Me.btn_Save.Location = New System.Drawing.Point(88, 171)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(79, 28)
        Me.btn_Save.TabIndex = 169
        Me.btn_Save.Text = "保存设置"
        Me.btn_Save.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(45, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 14)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "to"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(36, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 14)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "to"
        '
        'C_XYW
        '
        Me.C_XYW.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.C_XYW.FormattingEnabled = True
        Me.C_XYW.Items.AddRange(New Object() {"1", "2"})
        Me.C_XYW.Location = New System.Drawing.Point(100, 93)
        Me.C_XYW.Name = "C_XYW"
        Me.C_XYW.Size = New System.Drawing.Size(68, 21)
        Me.C_XYW.TabIndex = 164
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 14)
        Me.Label3.TabIndex = 165
        Me.Label3.Text = "相应位:"
        '
        'C_TZW
        '
        Me.C_TZW.FormattingEnabled = True
        Me.C_TZW.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.C_TZW.Location = New System.Drawing.Point(101, 145)
        Me.C_TZW.Name = "C_TZW"
        Me.C_TZW.Size = New System.Drawing.Size(67, 21)
        Me.C_TZW.TabIndex = 166
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 14)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "起始位:"
        '
        'C_SJW
        '
        Me.C_SJW.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.C_SJW.FormattingEnabled = True
        Me.C_SJW.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.C_SJW.Location = New System.Drawing.Point(101, 119)
        Me.C_SJW.Name = "C_SJW"
        Me.C_SJW.Size = New System.Drawing.Size(67, 21)
        Me.C_SJW.TabIndex = 162
        '
        'C_BTL
        '
        Me.C_BTL.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.C_BTL.FormattingEnabled = True
        Me.C_BTL.Items.AddRange(New Object() {"2400", "4800", "9600", "19200", "38400", "57600", "115200", "230400"})
        Me.C_BTL.Location = New System.Drawing.Point(101, 14)
        Me.C_BTL.Name = "C_BTL"
        Me.C_BTL.Size = New System.Drawing.Size(67, 21)
        Me.C_BTL.TabIndex = 159
        '
        'C_comb
        '
        Me.C_comb.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.C_comb.FormattingEnabled = True
        Me.C_comb.Location = New System.Drawing.Point(101, 41)
        Me.C_comb.Name = "C_comb"
        Me.C_comb.Size = New System.Drawing.Size(67, 21)
        Me.C_comb.TabIndex = 158
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(42, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 14)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "波特率："
        '
        'SerialPort1
        '
        '
        'btn_close
        '
        Me.btn_close.Location = New System.Drawing.Point(6, 171)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(76, 27)
        Me.btn_close.TabIndex = 1
        Me.btn_close.Text = "关  闭"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'frm_set
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(222, 247)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frm_set"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "串口 及 位数设置"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents C_XYW As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents C_TZW As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents C_SJW As System.Windows.Forms.ComboBox
    Friend WithEvents C_BTL As System.Windows.Forms.ComboBox
    Friend WithEvents C_comb As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents btn_close As System.Windows.Forms.Button
End Class
End Namespace
