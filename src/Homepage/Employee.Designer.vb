Namespace Homepage
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Employee
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.cbotypeSd = New System.Windows.Forms.ComboBox()
        Me.cboedu = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.emdisease = New System.Windows.Forms.TextBox()
        Me.emgenius = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.emnameWork = New System.Windows.Forms.TextBox()
        Me.emgrade = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.emfamily = New System.Windows.Forms.TextBox()
        Me.emnameM = New System.Windows.Forms.TextBox()
        Me.emnameF = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.emstatus = New System.Windows.Forms.TextBox()
        Me.emsadsana = New System.Windows.Forms.TextBox()
        Me.emnati = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ememail = New System.Windows.Forms.TextBox()
        Me.emfacebook = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.emheight = New System.Windows.Forms.TextBox()
        Me.emweight = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.emage = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.emid = New System.Windows.Forms.TextBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.emsoi = New System.Windows.Forms.TextBox()
        Me.emadd = New System.Windows.Forms.RichTextBox()
        Me.cbotypeem = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.emline = New System.Windows.Forms.TextBox()
        Me.emtel = New System.Windows.Forms.TextBox()
        Me.emsalary = New System.Windows.Forms.TextBox()
        Me.emname = New System.Windows.Forms.TextBox()
        Me.emNo = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ข้อมูลส่วนตัว = New System.Windows.Forms.GroupBox()
        Me.empic = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbotypesalary = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ข้อมูลส่วนตัว.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbotypeSd
        '
        Me.cbotypeSd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cbotypeSd.FormattingEnabled = True
        Me.cbotypeSd.Location = New System.Drawing.Point(942, 237)
        Me.cbotypeSd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbotypeSd.Name = "cbotypeSd"
        Me.cbotypeSd.Size = New System.Drawing.Size(248, 37)
        Me.cbotypeSd.TabIndex = 179
        '
        'cboedu
        '
        Me.cboedu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cboedu.FormattingEnabled = True
        Me.cboedu.Location = New System.Drawing.Point(891, 138)
        Me.cboedu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboedu.Name = "cboedu"
        Me.cboedu.Size = New System.Drawing.Size(300, 37)
        Me.cboedu.TabIndex = 178
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label38.Location = New System.Drawing.Point(825, 395)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(123, 29)
        Me.Label38.TabIndex = 177
        Me.Label38.Text = "รูปประจำตัว"
        '
        'emdisease
        '
        Me.emdisease.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emdisease.Location = New System.Drawing.Point(358, 240)
        Me.emdisease.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emdisease.Name = "emdisease"
        Me.emdisease.Size = New System.Drawing.Size(242, 35)
        Me.emdisease.TabIndex = 169
        '
        'emgenius
        '
        Me.emgenius.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emgenius.Location = New System.Drawing.Point(358, 188)
        Me.emgenius.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emgenius.Name = "emgenius"
        Me.emgenius.Size = New System.Drawing.Size(242, 35)
        Me.emgenius.TabIndex = 168
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label35.Location = New System.Drawing.Point(159, 245)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(133, 29)
        Me.Label35.TabIndex = 165
        Me.Label35.Text = "โรคประจำตัว"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label34.Location = New System.Drawing.Point(158, 191)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(190, 29)
        Me.Label34.TabIndex = 164
        Me.Label34.Text = "ความสามารถพิเศษ"
        '
        'emnameWork
        '
        Me.emnameWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emnameWork.Location = New System.Drawing.Point(891, 192)
        Me.emnameWork.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emnameWork.Name = "emnameWork"
        Me.emnameWork.Size = New System.Drawing.Size(300, 35)
        Me.emnameWork.TabIndex = 162
        '
        'emgrade
        '
        Me.emgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emgrade.Location = New System.Drawing.Point(358, 138)
        Me.emgrade.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emgrade.Name = "emgrade"
        Me.emgrade.Size = New System.Drawing.Size(246, 35)
        Me.emgrade.TabIndex = 161
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(409, 29)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(214, 29)
        Me.Label10.TabIndex = 160
        Me.Label10.Text = "รหัสประเภทเงินเดือน"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label33.Location = New System.Drawing.Point(638, 194)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(197, 29)
        Me.Label33.TabIndex = 159
        Me.Label33.Text = "ชื่อสถานที่ทำงานเก่า"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label31.Location = New System.Drawing.Point(159, 138)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(109, 29)
        Me.Label31.TabIndex = 157
        Me.Label31.Text = "เกรดเฉลี่ย"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(638, 138)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 29)
        Me.Label30.TabIndex = 156
        Me.Label30.Text = "รหัสวุติการศึกษา"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.Location = New System.Drawing.Point(628, 237)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(306, 29)
        Me.Label29.TabIndex = 155
        Me.Label29.Text = "รหัสประเภทสถานภาพทางทหาร"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.Location = New System.Drawing.Point(1008, 18)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 29)
        Me.Label28.TabIndex = 152
        Me.Label28.Text = "คน"
        '
        'emfamily
        '
        Me.emfamily.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emfamily.Location = New System.Drawing.Point(904, 18)
        Me.emfamily.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emfamily.Name = "emfamily"
        Me.emfamily.Size = New System.Drawing.Size(88, 35)
        Me.emfamily.TabIndex = 151
        '
        'emnameM
        '
        Me.emnameM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emnameM.Location = New System.Drawing.Point(891, 75)
        Me.emnameM.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emnameM.Name = "emnameM"
        Me.emnameM.Size = New System.Drawing.Size(300, 35)
        Me.emnameM.TabIndex = 150
        '
        'emnameF
        '
        Me.emnameF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emnameF.Location = New System.Drawing.Point(358, 75)
        Me.emnameF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emnameF.Name = "emnameF"
        Me.emnameF.Size = New System.Drawing.Size(246, 35)
        Me.emnameF.TabIndex = 149
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(638, 28)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(258, 29)
        Me.Label26.TabIndex = 147
        Me.Label26.Text = "จำนวนสมาชิกในครอบครัว"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.Location = New System.Drawing.Point(638, 81)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(151, 29)
        Me.Label25.TabIndex = 146
        Me.Label25.Text = "ชื่อ-สกุล มารดา"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.Location = New System.Drawing.Point(159, 75)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 29)
        Me.Label24.TabIndex = 145
        Me.Label24.Text = "ชื่อ-สกุล บิดา"
        '
        'emstatus
        '
        Me.emstatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emstatus.Location = New System.Drawing.Point(358, 18)
        Me.emstatus.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emstatus.Name = "emstatus"
        Me.emstatus.Size = New System.Drawing.Size(242, 35)
        Me.emstatus.TabIndex = 144
        '
        'emsadsana
        '
        Me.emsadsana.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emsadsana.Location = New System.Drawing.Point(210, 140)
        Me.emsadsana.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emsadsana.Name = "emsadsana"
        Me.emsadsana.Size = New System.Drawing.Size(112, 35)
        Me.emsadsana.TabIndex = 143
        '
        'emnati
        '
        Me.emnati.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emnati.Location = New System.Drawing.Point(464, 145)
        Me.emnati.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emnati.Name = "emnati"
        Me.emnati.Size = New System.Drawing.Size(114, 35)
        Me.emnati.TabIndex = 142
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(165, 28)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(105, 29)
        Me.Label23.TabIndex = 141
        Me.Label23.Text = "สถานภาพ"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(357, 140)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 29)
        Me.Label22.TabIndex = 140
        Me.Label22.Text = "สัญชาติ"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(675, 391)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 29)
        Me.Label21.TabIndex = 139
        Me.Label21.Text = "เซนติเมตร"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.Location = New System.Drawing.Point(302, 386)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 29)
        Me.Label20.TabIndex = 138
        Me.Label20.Text = "กิโลกรัม"
        '
        'ememail
        '
        Me.ememail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ememail.Location = New System.Drawing.Point(888, 315)
        Me.ememail.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ememail.Name = "ememail"
        Me.ememail.Size = New System.Drawing.Size(326, 35)
        Me.ememail.TabIndex = 137
        '
        'emfacebook
        '
        Me.emfacebook.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emfacebook.Location = New System.Drawing.Point(888, 205)
        Me.emfacebook.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emfacebook.Name = "emfacebook"
        Me.emfacebook.Size = New System.Drawing.Size(326, 35)
        Me.emfacebook.TabIndex = 136
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(34, 145)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 29)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "ศาสนา"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(774, 266)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 25)
        Me.Label18.TabIndex = 134
        Me.Label18.Text = "Line"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(774, 209)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 25)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "Facebook"
        '
        'emheight
        '
        Me.emheight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emheight.Location = New System.Drawing.Point(576, 382)
        Me.emheight.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emheight.Name = "emheight"
        Me.emheight.Size = New System.Drawing.Size(88, 35)
        Me.emheight.TabIndex = 132
        '
        'emweight
        '
        Me.emweight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emweight.Location = New System.Drawing.Point(202, 386)
        Me.emweight.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emweight.Name = "emweight"
        Me.emweight.Size = New System.Drawing.Size(88, 35)
        Me.emweight.TabIndex = 131
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(495, 386)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 29)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "ส่วนสูง"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(76, 386)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 29)
        Me.Label15.TabIndex = 128
        Me.Label15.Text = "นํ้าหนัก"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(418, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(157, 29)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "ประกันสังคม %"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(1172, 97)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 29)
        Me.Label13.TabIndex = 126
        Me.Label13.Text = "ปี"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(999, 97)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 29)
        Me.Label12.TabIndex = 125
        Me.Label12.Text = "อายุ"
        '
        'emage
        '
        Me.emage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emage.Location = New System.Drawing.Point(1076, 92)
        Me.emage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emage.Name = "emage"
        Me.emage.Size = New System.Drawing.Size(56, 35)
        Me.emage.TabIndex = 124
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(28, 89)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(183, 29)
        Me.Label11.TabIndex = 123
        Me.Label11.Text = "รหัสบัตรประชาชน"
        '
        'emid
        '
        Me.emid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emid.Location = New System.Drawing.Point(210, 80)
        Me.emid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emid.Name = "emid"
        Me.emid.Size = New System.Drawing.Size(283, 35)
        Me.emid.TabIndex = 122
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(474, 18)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(362, 35)
        Me.txtSearch.TabIndex = 118
        Me.txtSearch.Tag = ""
        Me.txtSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(858, 29)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 29)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "เงินเดิอน"
        '
        'emsoi
        '
        Me.emsoi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emsoi.Location = New System.Drawing.Point(636, 69)
        Me.emsoi.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emsoi.Name = "emsoi"
        Me.emsoi.Size = New System.Drawing.Size(182, 35)
        Me.emsoi.TabIndex = 116
        '
        'emadd
        '
        Me.emadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emadd.Location = New System.Drawing.Point(202, 200)
        Me.emadd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emadd.Name = "emadd"
        Me.emadd.Size = New System.Drawing.Size(535, 153)
        Me.emadd.TabIndex = 115
        Me.emadd.Text = ""
        '
        'cbotypeem
        '
        Me.cbotypeem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cbotypeem.FormattingEnabled = True
        Me.cbotypeem.Location = New System.Drawing.Point(196, 14)
        Me.cbotypeem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbotypeem.Name = "cbotypeem"
        Me.cbotypeem.Size = New System.Drawing.Size(182, 37)
        Me.cbotypeem.TabIndex = 114
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 29)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 29)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "รหัสแผนก"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(42, 73)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 29)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "วันที่เข้าทำงาน"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(556, 89)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 29)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "วัน/เดือน/ปีเเกิด"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(38, 205)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 29)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "ที่อยู่"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(602, 145)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 29)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "เบอร์โทรศัพท์"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(772, 315)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 29)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "อีเมล์"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(578, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 29)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "ชื่อ - นามสกุล"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 29)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "รหัสพนักงาน"
        '
        'emline
        '
        Me.emline.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emline.Location = New System.Drawing.Point(888, 266)
        Me.emline.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emline.Name = "emline"
        Me.emline.Size = New System.Drawing.Size(326, 35)
        Me.emline.TabIndex = 105
        '
        'emtel
        '
        Me.emtel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emtel.Location = New System.Drawing.Point(768, 140)
        Me.emtel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emtel.Name = "emtel"
        Me.emtel.Size = New System.Drawing.Size(214, 35)
        Me.emtel.TabIndex = 104
        '
        'emsalary
        '
        Me.emsalary.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emsalary.Location = New System.Drawing.Point(982, 20)
        Me.emsalary.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emsalary.Name = "emsalary"
        Me.emsalary.Size = New System.Drawing.Size(216, 35)
        Me.emsalary.TabIndex = 103
        '
        'emname
        '
        Me.emname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emname.Location = New System.Drawing.Point(738, 32)
        Me.emname.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emname.Name = "emname"
        Me.emname.Size = New System.Drawing.Size(476, 35)
        Me.emname.TabIndex = 102
        '
        'emNo
        '
        Me.emNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.emNo.Location = New System.Drawing.Point(210, 28)
        Me.emNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.emNo.Name = "emNo"
        Me.emNo.Size = New System.Drawing.Size(283, 35)
        Me.emNo.TabIndex = 101
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.download
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(683, 948)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 71)
        Me.Button3.TabIndex = 182
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.images
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(833, 948)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 71)
        Me.Button2.TabIndex = 181
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.download1
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(539, 948)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 71)
        Me.Button1.TabIndex = 180
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.download__2_
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(1339, 948)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(86, 78)
        Me.PictureBox3.TabIndex = 183
        Me.PictureBox3.TabStop = False
        '
        'ข้อมูลส่วนตัว
        '
        Me.ข้อมูลส่วนตัว.BackColor = System.Drawing.Color.SeaShell
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.TextBox1)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.empic)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emsadsana)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emnati)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label22)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.ememail)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emfacebook)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label19)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label18)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label17)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label38)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label13)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label12)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emage)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label11)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emid)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emadd)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label6)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label5)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label4)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label3)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label2)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label1)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emline)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emtel)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emname)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emNo)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label15)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emweight)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label20)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label16)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.emheight)
        Me.ข้อมูลส่วนตัว.Controls.Add(Me.Label21)
        Me.ข้อมูลส่วนตัว.Location = New System.Drawing.Point(54, 85)
        Me.ข้อมูลส่วนตัว.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ข้อมูลส่วนตัว.Name = "ข้อมูลส่วนตัว"
        Me.ข้อมูลส่วนตัว.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ข้อมูลส่วนตัว.Size = New System.Drawing.Size(1380, 436)
        Me.ข้อมูลส่วนตัว.TabIndex = 185
        Me.ข้อมูลส่วนตัว.TabStop = False
        Me.ข้อมูลส่วนตัว.Text = "ข้อมูลส่วนตัว"
        '
        'empic
        '
        Me.empic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.empic.Location = New System.Drawing.Point(999, 386)
        Me.empic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.empic.Name = "empic"
        Me.empic.Size = New System.Drawing.Size(216, 35)
        Me.empic.TabIndex = 179
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.cbotypesalary)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.emsoi)
        Me.GroupBox2.Controls.Add(Me.cbotypeem)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.emsalary)
        Me.GroupBox2.Location = New System.Drawing.Point(56, 516)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(1378, 118)
        Me.GroupBox2.TabIndex = 186
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ข้อมูลการทำงาน"
        '
        'cbotypesalary
        '
        Me.cbotypesalary.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cbotypesalary.FormattingEnabled = True
        Me.cbotypesalary.Location = New System.Drawing.Point(636, 22)
        Me.cbotypesalary.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbotypesalary.Name = "cbotypesalary"
        Me.cbotypesalary.Size = New System.Drawing.Size(182, 37)
        Me.cbotypesalary.TabIndex = 185
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.SeaShell
        Me.GroupBox3.Controls.Add(Me.cbotypeSd)
        Me.GroupBox3.Controls.Add(Me.cboedu)
        Me.GroupBox3.Controls.Add(Me.emdisease)
        Me.GroupBox3.Controls.Add(Me.emgenius)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.emnameWork)
        Me.GroupBox3.Controls.Add(Me.emgrade)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.emfamily)
        Me.GroupBox3.Controls.Add(Me.emnameM)
        Me.GroupBox3.Controls.Add(Me.emnameF)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.emstatus)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Location = New System.Drawing.Point(56, 644)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(1378, 294)
        Me.GroupBox3.TabIndex = 187
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ข้อมูลเพิ่มเติม"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(348, 28)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(67, 29)
        Me.Label27.TabIndex = 188
        Me.Label27.Text = "ค้นหา"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.download__1_
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(885, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 57)
        Me.PictureBox2.TabIndex = 189
        Me.PictureBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(768, 91)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(214, 35)
        Me.TextBox1.TabIndex = 180
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(196, 67)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(214, 35)
        Me.TextBox2.TabIndex = 186
        '
        'Employee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1516, 1035)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ข้อมูลส่วนตัว)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtSearch)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Employee"
        Me.Text = "ข้อมูลพนักงาน"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ข้อมูลส่วนตัว.ResumeLayout(False)
        Me.ข้อมูลส่วนตัว.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents cbotypeSd As ComboBox
    Friend WithEvents cboedu As ComboBox
    Friend WithEvents Label38 As Label
    Friend WithEvents emdisease As TextBox
    Friend WithEvents emgenius As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents emnameWork As TextBox
    Friend WithEvents emgrade As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents emfamily As TextBox
    Friend WithEvents emnameM As TextBox
    Friend WithEvents emnameF As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents emstatus As TextBox
    Friend WithEvents emsadsana As TextBox
    Friend WithEvents emnati As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents ememail As TextBox
    Friend WithEvents emfacebook As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents emheight As TextBox
    Friend WithEvents emweight As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents emage As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents emid As TextBox
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents emsoi As TextBox
    Friend WithEvents emadd As RichTextBox
    Friend WithEvents cbotypeem As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents emline As TextBox
    Friend WithEvents emtel As TextBox
    Friend WithEvents emsalary As TextBox
    Friend WithEvents emname As TextBox
    Friend WithEvents emNo As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ข้อมูลส่วนตัว As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label27 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents cbotypesalary As ComboBox
    Friend WithEvents empic As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
End Class
End Namespace
