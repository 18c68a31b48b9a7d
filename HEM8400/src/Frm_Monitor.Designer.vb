<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Monitor

    'Form overrides Dispose to clean up the component list.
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

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The layout of the HEM8500 monitor window (HEM8500), for the controls this window declares.
    ''' Controls that sit there in a panel this window does not have are placed in the nearest one it
    ''' has, at the same spot.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(17, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1026, 763)
        Me.Controls.Add(Me.Panel1)
        '
        'GroupBox3
        '
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(460, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(262, 163)
        Me.GroupBox3.Text = "保养信息"
        Me.Panel1.Controls.Add(Me.GroupBox3)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label57.Location = New System.Drawing.Point(17, 202)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(119, 14)
        Me.Label57.Text = "累计空滤保养时间"
        Me.GroupBox3.Controls.Add(Me.Label57)
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label58.Location = New System.Drawing.Point(17, 175)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(91, 14)
        Me.Label58.Text = "空滤保养次数"
        Me.GroupBox3.Controls.Add(Me.Label58)
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label59.Location = New System.Drawing.Point(11, 97)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(91, 14)
        Me.Label59.Text = "柴滤保养次数"
        Me.GroupBox3.Controls.Add(Me.Label59)
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label60.Location = New System.Drawing.Point(11, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(91, 14)
        Me.Label60.Text = "机滤保养次数"
        Me.GroupBox3.Controls.Add(Me.Label60)
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label61.Location = New System.Drawing.Point(11, 65)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(119, 14)
        Me.Label61.Text = "累计机滤保养时间"
        Me.GroupBox3.Controls.Add(Me.Label61)
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label62.Location = New System.Drawing.Point(11, 127)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(119, 14)
        Me.Label62.Text = "累计柴滤保养时间"
        Me.GroupBox3.Controls.Add(Me.Label62)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(929, 523)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 45)
        Me.Panel1.Controls.Add(Me.Button3)
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.Location = New System.Drawing.Point(929, 577)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 14)
        Me.Label70.Text = "停机"
        Me.Panel1.Controls.Add(Me.Label70)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(729, 523)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 45)
        Me.Panel1.Controls.Add(Me.Button1)
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.Location = New System.Drawing.Point(812, 576)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(120, 14)
        Me.Label69.Text = "小时计清零"
        Me.Panel1.Controls.Add(Me.Label69)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(829, 523)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 45)
        Me.Panel1.Controls.Add(Me.Button2)
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(729, 575)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(88, 14)
        Me.Label68.Text = "起动"
        Me.Panel1.Controls.Add(Me.Label68)
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(733, 370)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(262, 99)
        Me.GroupBox2.Text = "发动机状态"
        Me.Panel1.Controls.Add(Me.GroupBox2)
        '
        'GroupBox9
        '
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox9.Location = New System.Drawing.Point(460, 480)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(262, 185)
        Me.GroupBox9.Text = "模块信息"
        Me.Panel1.Controls.Add(Me.GroupBox9)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 14)
        Me.Label14.Text = "发布日期"
        Me.GroupBox9.Controls.Add(Me.Label14)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.Text = "硬件版本"
        Me.GroupBox9.Controls.Add(Me.Label13)
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(11, 65)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(63, 14)
        Me.Label119.Text = "模块时间"
        Me.GroupBox9.Controls.Add(Me.Label119)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 14)
        Me.Label12.Text = "软件版本"
        Me.GroupBox9.Controls.Add(Me.Label12)
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(11, 36)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(63, 14)
        Me.Label117.Text = "模块日期"
        Me.GroupBox9.Controls.Add(Me.Label117)
        '
        'GroupBox17
        '
        Me.GroupBox17.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox17.Location = New System.Drawing.Point(462, 9)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(262, 249)
        Me.GroupBox17.Text = "输入口"
        Me.Panel1.Controls.Add(Me.GroupBox17)
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(11, 212)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 14)
        Me.Label72.Text = "紧急停机"
        Me.GroupBox17.Controls.Add(Me.Label72)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(11, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(119, 14)
        Me.Label22.Text = "空滤堵塞报警输入"
        Me.GroupBox17.Controls.Add(Me.Label22)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 159)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 14)
        Me.Label19.Text = "水位低报警输入"
        Me.GroupBox17.Controls.Add(Me.Label19)
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(11, 133)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 14)
        Me.Label53.Text = "输入口 5"
        Me.GroupBox17.Controls.Add(Me.Label53)
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(11, 107)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(63, 14)
        Me.Label54.Text = "输入口 4"
        Me.GroupBox17.Controls.Add(Me.Label54)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(11, 81)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(63, 14)
        Me.Label55.Text = "输入口 3"
        Me.GroupBox17.Controls.Add(Me.Label55)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 14)
        Me.Label56.Text = "输入口 1"
        Me.GroupBox17.Controls.Add(Me.Label56)
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(11, 55)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 14)
        Me.Label66.Text = "输入口 2"
        Me.GroupBox17.Controls.Add(Me.Label66)
        '
        'GroupBox16
        '
        Me.GroupBox16.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox16.Location = New System.Drawing.Point(733, 9)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(262, 249)
        Me.GroupBox16.Text = "输出口"
        Me.Panel1.Controls.Add(Me.GroupBox16)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(9, 82)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(91, 14)
        Me.Label45.Text = "起动输出状态"
        Me.GroupBox16.Controls.Add(Me.Label45)
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(9, 108)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(84, 14)
        Me.Label44.Text = "ECU电源状态"
        Me.GroupBox16.Controls.Add(Me.Label44)
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(9, 134)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(91, 14)
        Me.Label41.Text = "诊断输出状态"
        Me.GroupBox16.Controls.Add(Me.Label41)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(133, 14)
        Me.Label25.Text = "诊断上翻页输出状态"
        Me.GroupBox16.Controls.Add(Me.Label25)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 186)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(133, 14)
        Me.Label26.Text = "诊断下翻页输出状态"
        Me.GroupBox16.Controls.Add(Me.Label26)
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(9, 29)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 14)
        Me.Label42.Text = "输出口 1"
        Me.GroupBox16.Controls.Add(Me.Label42)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(9, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.Text = "输出口 2"
        Me.GroupBox16.Controls.Add(Me.Label21)
        '
        'GroupBox13
        '
        Me.GroupBox13.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox13.Location = New System.Drawing.Point(7, 568)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(447, 187)
        Me.GroupBox13.Text = "报警"
        Me.Panel1.Controls.Add(Me.GroupBox13)
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(225, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(213, 26)
        Me.Label46.Text = "警告"
        Me.GroupBox13.Controls.Add(Me.Label46)
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(7, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(213, 26)
        Me.Label43.Text = "停机报警"
        Me.GroupBox13.Controls.Add(Me.Label43)
        '
        'GroupBox11
        '
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox11.Location = New System.Drawing.Point(7, 159)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(447, 400)
        Me.GroupBox11.Text = "发动机信息"
        Me.Panel1.Controls.Add(Me.GroupBox11)
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label31.Location = New System.Drawing.Point(13, 248)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 14)
        Me.Label31.Text = "手油门有效"
        Me.GroupBox11.Controls.Add(Me.Label31)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label23.Location = New System.Drawing.Point(217, 248)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.Text = "目标转速"
        Me.GroupBox11.Controls.Add(Me.Label23)
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label35.Location = New System.Drawing.Point(14, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 14)
        Me.Label35.Text = "电池电压"
        Me.GroupBox11.Controls.Add(Me.Label35)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label9.Location = New System.Drawing.Point(14, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 14)
        Me.Label9.Text = "转速"
        Me.GroupBox11.Controls.Add(Me.Label9)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label11.Location = New System.Drawing.Point(218, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 14)
        Me.Label11.Text = "滑油压力"
        Me.GroupBox11.Controls.Add(Me.Label11)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label17.Location = New System.Drawing.Point(218, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 14)
        Me.Label17.Text = "冷却液温度"
        Me.GroupBox11.Controls.Add(Me.Label17)
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label104.Location = New System.Drawing.Point(218, 26)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(77, 14)
        Me.Label104.Text = "冷却液压力"
        Me.GroupBox11.Controls.Add(Me.Label104)
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label105.Location = New System.Drawing.Point(14, 147)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(63, 14)
        Me.Label105.Text = "燃油压力"
        Me.GroupBox11.Controls.Add(Me.Label105)
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label39.Location = New System.Drawing.Point(14, 97)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 14)
        Me.Label39.Text = "机油温度"
        Me.GroupBox11.Controls.Add(Me.Label39)
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label37.Location = New System.Drawing.Point(218, 99)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 14)
        Me.Label37.Text = "冷却液位"
        Me.GroupBox11.Controls.Add(Me.Label37)
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label64.Location = New System.Drawing.Point(218, 199)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(91, 14)
        Me.Label64.Text = "小计平均油耗"
        Me.GroupBox11.Controls.Add(Me.Label64)
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label111.Location = New System.Drawing.Point(218, 149)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(91, 14)
        Me.Label111.Text = "累计燃油消耗"
        Me.GroupBox11.Controls.Add(Me.Label111)
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label63.Location = New System.Drawing.Point(218, 174)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(63, 14)
        Me.Label63.Text = "小计油耗"
        Me.GroupBox11.Controls.Add(Me.Label63)
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label106.Location = New System.Drawing.Point(14, 122)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(63, 14)
        Me.Label106.Text = "燃油温度"
        Me.GroupBox11.Controls.Add(Me.Label106)
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label112.Location = New System.Drawing.Point(218, 124)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(63, 14)
        Me.Label112.Text = "瞬时油耗"
        Me.GroupBox11.Controls.Add(Me.Label112)
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label109.Location = New System.Drawing.Point(14, 172)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(77, 14)
        Me.Label109.Text = "进气口温度"
        Me.GroupBox11.Controls.Add(Me.Label109)
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label107.Location = New System.Drawing.Point(14, 222)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(63, 14)
        Me.Label107.Text = "涡轮压力"
        Me.GroupBox11.Controls.Add(Me.Label107)
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label108.Location = New System.Drawing.Point(14, 197)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(77, 14)
        Me.Label108.Text = "排气口温度"
        Me.GroupBox11.Controls.Add(Me.Label108)
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(447, 139)
        Me.GroupBox1.Text = "传感器信息"
        Me.Panel1.Controls.Add(Me.GroupBox1)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label27.Location = New System.Drawing.Point(14, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 14)
        Me.Label27.Text = "可编程传感器1"
        Me.GroupBox1.Controls.Add(Me.Label27)
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label29.Location = New System.Drawing.Point(14, 116)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 14)
        Me.Label29.Text = "燃油液位传感器"
        Me.GroupBox1.Controls.Add(Me.Label29)
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label28.Location = New System.Drawing.Point(14, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 14)
        Me.Label28.Text = "可编程传感器2"
        Me.GroupBox1.Controls.Add(Me.Label28)
        '
        'GroupBox8
        '
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(733, 265)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(262, 86)
        Me.GroupBox8.Text = "累计开机"
        Me.Panel1.Controls.Add(Me.GroupBox8)
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label94.Location = New System.Drawing.Point(7, 55)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(35, 14)
        Me.Label94.Text = "次数"
        Me.GroupBox8.Controls.Add(Me.Label94)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label93.Location = New System.Drawing.Point(7, 27)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 14)
        Me.Label93.Text = "时间"
        Me.GroupBox8.Controls.Add(Me.Label93)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Frm_Monitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1051, 793)
        Me.Name = "Frm_Monitor"
        Me.Text = "Frm_Monitor"
        AddHandler Me.Resize, AddressOf Me.Frm_Monitor_Resize
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
