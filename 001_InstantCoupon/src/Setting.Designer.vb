<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setting))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.F1 = New System.Windows.Forms.Label()
        Me.F2 = New System.Windows.Forms.Label()
        Me.F3 = New System.Windows.Forms.Label()
        Me.F4 = New System.Windows.Forms.Label()
        Me.F5 = New System.Windows.Forms.Label()
        Me.F6 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.id1 = New System.Windows.Forms.Label()
        Me.id2 = New System.Windows.Forms.Label()
        Me.id3 = New System.Windows.Forms.Label()
        Me.id4 = New System.Windows.Forms.Label()
        Me.id5 = New System.Windows.Forms.Label()
        Me.id6 = New System.Windows.Forms.Label()
        Me.CboPrinter = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboFont = New System.Windows.Forms.ComboBox()
        Me.cbosize = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TcTextBox4 = New TcTextbox.TcTextBox()
        Me.TcTextBox1 = New TcTextbox.TcTextBox()
        Me.TcTextBox3 = New TcTextbox.TcTextBox()
        Me.TcTextBox2 = New TcTextbox.TcTextBox()
        Me.Txtport = New TcTextbox.TcTextBox()
        Me.TxtIp = New TcTextbox.TcTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TcTextBox7 = New TcTextbox.TcTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TcTextBox5 = New TcTextbox.TcTextBox()
        Me.TcTextBox6 = New TcTextbox.TcTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TcRegister2 = New TcRegister.TCRegister()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "[F1]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(85, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Policy"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "[F2]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(43, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "[F3]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(43, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 16)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "[F6]"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(43, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 16)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "[F5]"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(42, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 16)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "[F4]"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(494, 55)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 22
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(411, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(233, 16)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "ต้องการเก็บค่าบัตรประชาชน/ห้องพัก/Passport"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(494, 89)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 24
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(494, 123)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 25
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(494, 158)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 26
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(494, 192)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 27
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(494, 230)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 28
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 16)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Server IP:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(92, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(134, 16)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "ตัวอย่าง (192.168.2.254)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(283, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 16)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Port:"
        '
        'F1
        '
        Me.F1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F1.Location = New System.Drawing.Point(88, 52)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(275, 28)
        Me.F1.TabIndex = 36
        Me.F1.Text = "1234"
        '
        'F2
        '
        Me.F2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F2.Location = New System.Drawing.Point(88, 85)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(275, 28)
        Me.F2.TabIndex = 37
        '
        'F3
        '
        Me.F3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F3.Location = New System.Drawing.Point(88, 120)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(275, 28)
        Me.F3.TabIndex = 38
        '
        'F4
        '
        Me.F4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4.Location = New System.Drawing.Point(88, 154)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(275, 28)
        Me.F4.TabIndex = 39
        '
        'F5
        '
        Me.F5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F5.Location = New System.Drawing.Point(88, 185)
        Me.F5.Name = "F5"
        Me.F5.Size = New System.Drawing.Size(275, 28)
        Me.F5.TabIndex = 40
        '
        'F6
        '
        Me.F6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F6.Location = New System.Drawing.Point(88, 216)
        Me.F6.Name = "F6"
        Me.F6.Size = New System.Drawing.Size(275, 28)
        Me.F6.TabIndex = 41
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(369, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(36, 33)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(369, 81)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(36, 33)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(369, 116)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 33)
        Me.Button5.TabIndex = 45
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(369, 149)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(36, 33)
        Me.Button6.TabIndex = 46
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(369, 183)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(36, 33)
        Me.Button7.TabIndex = 47
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(369, 218)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(36, 33)
        Me.Button8.TabIndex = 48
        Me.Button8.Text = "..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(118, 16)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "จำนวนหลักของรหัสผ่าน"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(21, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 16)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "คำนำหน้ารหัสคูปอง"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(227, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 16)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "** จะเน้นเป็นตัวเลขเพื่อความสะดวกในการป้อน"
        '
        'id1
        '
        Me.id1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.id1.Location = New System.Drawing.Point(564, 56)
        Me.id1.Name = "id1"
        Me.id1.Size = New System.Drawing.Size(32, 26)
        Me.id1.TabIndex = 62
        Me.id1.Visible = False
        '
        'id2
        '
        Me.id2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.id2.Location = New System.Drawing.Point(565, 90)
        Me.id2.Name = "id2"
        Me.id2.Size = New System.Drawing.Size(32, 26)
        Me.id2.TabIndex = 63
        Me.id2.Visible = False
        '
        'id3
        '
        Me.id3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.id3.Location = New System.Drawing.Point(564, 121)
        Me.id3.Name = "id3"
        Me.id3.Size = New System.Drawing.Size(32, 26)
        Me.id3.TabIndex = 64
        Me.id3.Visible = False
        '
        'id4
        '
        Me.id4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.id4.Location = New System.Drawing.Point(564, 155)
        Me.id4.Name = "id4"
        Me.id4.Size = New System.Drawing.Size(32, 26)
        Me.id4.TabIndex = 65
        Me.id4.Visible = False
        '
        'id5
        '
        Me.id5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.id5.Location = New System.Drawing.Point(565, 186)
        Me.id5.Name = "id5"
        Me.id5.Size = New System.Drawing.Size(32, 26)
        Me.id5.TabIndex = 66
        Me.id5.Visible = False
        '
        'id6
        '
        Me.id6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.id6.Location = New System.Drawing.Point(565, 219)
        Me.id6.Name = "id6"
        Me.id6.Size = New System.Drawing.Size(32, 26)
        Me.id6.TabIndex = 67
        Me.id6.Visible = False
        '
        'CboPrinter
        '
        Me.CboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPrinter.FormattingEnabled = True
        Me.CboPrinter.Location = New System.Drawing.Point(137, 26)
        Me.CboPrinter.Name = "CboPrinter"
        Me.CboPrinter.Size = New System.Drawing.Size(289, 24)
        Me.CboPrinter.TabIndex = 68
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(50, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 16)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "เคื่องพิมพ์"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(35, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 16)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "ฟอนต์ที่จะใช้"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 91)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 16)
        Me.Label18.TabIndex = 71
        Me.Label18.Text = "ขนาดฟอนต์เครื่องพิมพ์"
        '
        'cboFont
        '
        Me.cboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFont.FormattingEnabled = True
        Me.cboFont.Location = New System.Drawing.Point(137, 56)
        Me.cboFont.Name = "cboFont"
        Me.cboFont.Size = New System.Drawing.Size(289, 24)
        Me.cboFont.TabIndex = 72
        '
        'cbosize
        '
        Me.cbosize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbosize.FormattingEnabled = True
        Me.cbosize.Items.AddRange(New Object() {"6", "8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48"})
        Me.cbosize.Location = New System.Drawing.Point(137, 88)
        Me.cbosize.Name = "cbosize"
        Me.cbosize.Size = New System.Drawing.Size(125, 24)
        Me.cbosize.TabIndex = 73
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 16)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "ขนาดเครื่องพิมพ์ POS"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(137, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 37)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(210, 13)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(65, 20)
        Me.RadioButton3.TabIndex = 77
        Me.RadioButton3.Text = "80 mm"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(109, 13)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(65, 20)
        Me.RadioButton2.TabIndex = 76
        Me.RadioButton2.Text = "78 mm"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 13)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(65, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "58 mm"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(23, 105)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 16)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "ชื่อสถานที่"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 137)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 16)
        Me.Label21.TabIndex = 78
        Me.Label21.Text = "ข้อความเน็ต"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 16)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "เปิดใช้งาน"
        '
        'TcTextBox4
        '
        Me.TcTextBox4.Location = New System.Drawing.Point(96, 137)
        Me.TcTextBox4.Margin = New System.Windows.Forms.Padding(21, 14, 21, 14)
        Me.TcTextBox4.Maxlength = 60
        Me.TcTextBox4.Multiline = False
        Me.TcTextBox4.Name = "TcTextBox4"
        Me.TcTextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTextBox4.Size = New System.Drawing.Size(256, 20)
        Me.TcTextBox4.TabIndex = 79
        Me.TcTextBox4.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox4.Txt = ""
        Me.TcTextBox4.ZZBorderLine = True
        Me.TcTextBox4.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox4.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox4.ZZControlPercentage = True
        Me.TcTextBox4.ZZDisplayDecimalNoComma = False
        Me.TcTextBox4.ZZDisplayDecimalWithComma = False
        Me.TcTextBox4.ZZid1 = Nothing
        Me.TcTextBox4.ZZid2 = Nothing
        Me.TcTextBox4.ZZid3 = Nothing
        Me.TcTextBox4.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TcTextBox4.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox4.ZZMinusSign = False
        Me.TcTextBox4.ZZPercentSign = False
        Me.TcTextBox4.ZZReadOnly = False
        Me.TcTextBox4.ZZRegistrySave = False
        Me.TcTextBox4.ZZRequired = False
        Me.TcTextBox4.ZZSelectAll = False
        Me.TcTextBox4.ZZSendTab = True
        Me.TcTextBox4.ZZStopTab = False
        Me.TcTextBox4.ZZUcaseChar = False
        '
        'TcTextBox1
        '
        Me.TcTextBox1.Location = New System.Drawing.Point(96, 105)
        Me.TcTextBox1.Margin = New System.Windows.Forms.Padding(16, 11, 16, 11)
        Me.TcTextBox1.Maxlength = 60
        Me.TcTextBox1.Multiline = False
        Me.TcTextBox1.Name = "TcTextBox1"
        Me.TcTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTextBox1.Size = New System.Drawing.Size(256, 20)
        Me.TcTextBox1.TabIndex = 77
        Me.TcTextBox1.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox1.Txt = ""
        Me.TcTextBox1.ZZBorderLine = True
        Me.TcTextBox1.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox1.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox1.ZZControlPercentage = True
        Me.TcTextBox1.ZZDisplayDecimalNoComma = False
        Me.TcTextBox1.ZZDisplayDecimalWithComma = False
        Me.TcTextBox1.ZZid1 = Nothing
        Me.TcTextBox1.ZZid2 = Nothing
        Me.TcTextBox1.ZZid3 = Nothing
        Me.TcTextBox1.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TcTextBox1.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox1.ZZMinusSign = False
        Me.TcTextBox1.ZZPercentSign = False
        Me.TcTextBox1.ZZReadOnly = False
        Me.TcTextBox1.ZZRegistrySave = False
        Me.TcTextBox1.ZZRequired = False
        Me.TcTextBox1.ZZSelectAll = False
        Me.TcTextBox1.ZZSendTab = True
        Me.TcTextBox1.ZZStopTab = False
        Me.TcTextBox1.ZZUcaseChar = False
        '
        'TcTextBox3
        '
        Me.TcTextBox3.Location = New System.Drawing.Point(176, 68)
        Me.TcTextBox3.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.TcTextBox3.Maxlength = 4
        Me.TcTextBox3.Multiline = False
        Me.TcTextBox3.Name = "TcTextBox3"
        Me.TcTextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTextBox3.Size = New System.Drawing.Size(49, 20)
        Me.TcTextBox3.TabIndex = 60
        Me.TcTextBox3.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox3.Txt = ""
        Me.TcTextBox3.ZZBorderLine = True
        Me.TcTextBox3.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox3.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox3.ZZControlPercentage = True
        Me.TcTextBox3.ZZDisplayDecimalNoComma = False
        Me.TcTextBox3.ZZDisplayDecimalWithComma = False
        Me.TcTextBox3.ZZid1 = Nothing
        Me.TcTextBox3.ZZid2 = Nothing
        Me.TcTextBox3.ZZid3 = Nothing
        Me.TcTextBox3.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TcTextBox3.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox3.ZZMinusSign = False
        Me.TcTextBox3.ZZPercentSign = False
        Me.TcTextBox3.ZZReadOnly = False
        Me.TcTextBox3.ZZRegistrySave = False
        Me.TcTextBox3.ZZRequired = False
        Me.TcTextBox3.ZZSelectAll = False
        Me.TcTextBox3.ZZSendTab = True
        Me.TcTextBox3.ZZStopTab = False
        Me.TcTextBox3.ZZUcaseChar = False
        '
        'TcTextBox2
        '
        Me.TcTextBox2.Location = New System.Drawing.Point(176, 40)
        Me.TcTextBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.TcTextBox2.Maxlength = 1
        Me.TcTextBox2.Multiline = False
        Me.TcTextBox2.Name = "TcTextBox2"
        Me.TcTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTextBox2.Size = New System.Drawing.Size(36, 20)
        Me.TcTextBox2.TabIndex = 58
        Me.TcTextBox2.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox2.Txt = "5"
        Me.TcTextBox2.ZZBorderLine = True
        Me.TcTextBox2.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox2.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox2.ZZControlPercentage = True
        Me.TcTextBox2.ZZDisplayDecimalNoComma = False
        Me.TcTextBox2.ZZDisplayDecimalWithComma = False
        Me.TcTextBox2.ZZid1 = Nothing
        Me.TcTextBox2.ZZid2 = Nothing
        Me.TcTextBox2.ZZid3 = Nothing
        Me.TcTextBox2.ZZInputType = TcTextbox.Choice1.NUMBERINT
        Me.TcTextBox2.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox2.ZZMinusSign = False
        Me.TcTextBox2.ZZPercentSign = False
        Me.TcTextBox2.ZZReadOnly = False
        Me.TcTextBox2.ZZRegistrySave = False
        Me.TcTextBox2.ZZRequired = False
        Me.TcTextBox2.ZZSelectAll = False
        Me.TcTextBox2.ZZSendTab = True
        Me.TcTextBox2.ZZStopTab = False
        Me.TcTextBox2.ZZUcaseChar = False
        '
        'Txtport
        '
        Me.Txtport.Location = New System.Drawing.Point(325, 20)
        Me.Txtport.Margin = New System.Windows.Forms.Padding(16, 11, 16, 11)
        Me.Txtport.Maxlength = 32767
        Me.Txtport.Multiline = False
        Me.Txtport.Name = "Txtport"
        Me.Txtport.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Txtport.Size = New System.Drawing.Size(49, 22)
        Me.Txtport.TabIndex = 35
        Me.Txtport.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.Txtport.Txt = "3309"
        Me.Txtport.ZZBorderLine = True
        Me.Txtport.ZZColor_BackColor = System.Drawing.Color.White
        Me.Txtport.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtport.ZZControlPercentage = True
        Me.Txtport.ZZDisplayDecimalNoComma = False
        Me.Txtport.ZZDisplayDecimalWithComma = False
        Me.Txtport.ZZid1 = Nothing
        Me.Txtport.ZZid2 = Nothing
        Me.Txtport.ZZid3 = Nothing
        Me.Txtport.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.Txtport.ZZInputTypeDecimalDigit = 0
        Me.Txtport.ZZMinusSign = False
        Me.Txtport.ZZPercentSign = False
        Me.Txtport.ZZReadOnly = False
        Me.Txtport.ZZRegistrySave = False
        Me.Txtport.ZZRequired = False
        Me.Txtport.ZZSelectAll = False
        Me.Txtport.ZZSendTab = True
        Me.Txtport.ZZStopTab = False
        Me.Txtport.ZZUcaseChar = False
        '
        'TxtIp
        '
        Me.TxtIp.Location = New System.Drawing.Point(95, 20)
        Me.TxtIp.Margin = New System.Windows.Forms.Padding(12, 9, 12, 9)
        Me.TxtIp.Maxlength = 32767
        Me.TxtIp.Multiline = False
        Me.TxtIp.Name = "TxtIp"
        Me.TxtIp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TxtIp.Size = New System.Drawing.Size(173, 22)
        Me.TxtIp.TabIndex = 31
        Me.TxtIp.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TxtIp.Txt = "192.168.2.254"
        Me.TxtIp.ZZBorderLine = True
        Me.TxtIp.ZZColor_BackColor = System.Drawing.Color.White
        Me.TxtIp.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtIp.ZZControlPercentage = True
        Me.TxtIp.ZZDisplayDecimalNoComma = False
        Me.TxtIp.ZZDisplayDecimalWithComma = False
        Me.TxtIp.ZZid1 = Nothing
        Me.TxtIp.ZZid2 = Nothing
        Me.TxtIp.ZZid3 = Nothing
        Me.TxtIp.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TxtIp.ZZInputTypeDecimalDigit = 0
        Me.TxtIp.ZZMinusSign = False
        Me.TxtIp.ZZPercentSign = False
        Me.TxtIp.ZZReadOnly = False
        Me.TxtIp.ZZRegistrySave = False
        Me.TxtIp.ZZRequired = False
        Me.TxtIp.ZZSelectAll = False
        Me.TxtIp.ZZSendTab = True
        Me.TxtIp.ZZStopTab = False
        Me.TxtIp.ZZUcaseChar = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(24, 68)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(908, 430)
        Me.TabControl1.TabIndex = 81
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.F1)
        Me.TabPage1.Controls.Add(Me.F2)
        Me.TabPage1.Controls.Add(Me.F3)
        Me.TabPage1.Controls.Add(Me.F4)
        Me.TabPage1.Controls.Add(Me.id6)
        Me.TabPage1.Controls.Add(Me.F5)
        Me.TabPage1.Controls.Add(Me.id5)
        Me.TabPage1.Controls.Add(Me.F6)
        Me.TabPage1.Controls.Add(Me.id4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.id3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.id2)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.id1)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.Button12)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.CheckBox6)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.CheckBox5)
        Me.TabPage1.Controls.Add(Me.CheckBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(900, 401)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Policy & Hotkey"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Image = My.Resources.Resources.application_exit
        Me.Button14.Location = New System.Drawing.Point(415, 47)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(36, 33)
        Me.Button14.TabIndex = 49
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(414, 81)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(36, 33)
        Me.Button13.TabIndex = 50
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(414, 115)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(36, 33)
        Me.Button12.TabIndex = 51
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(414, 150)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(36, 33)
        Me.Button11.TabIndex = 52
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(414, 184)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(36, 33)
        Me.Button10.TabIndex = 53
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(414, 218)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(36, 33)
        Me.Button9.TabIndex = 54
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TcTextBox4)
        Me.TabPage2.Controls.Add(Me.TcTextBox2)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.TcTextBox1)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.TcTextBox3)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(900, 401)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ข้อความ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button17)
        Me.TabPage3.Controls.Add(Me.CboPrinter)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.cbosize)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.cboFont)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(900, 401)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "การตั้งค่าเครื่องพิมพ์"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Image = My.Resources.Resources.document_print
        Me.Button17.Location = New System.Drawing.Point(451, 99)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(79, 59)
        Me.Button17.TabIndex = 76
        Me.Button17.Text = "ทดสอบ"
        Me.Button17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.CheckBox7)
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(900, 401)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "รหัสผ่าน"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(21, 142)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(312, 16)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "รหัสผ่านเข้า SERVER CENTOS  ของ Super User  Root"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TcTextBox7)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Location = New System.Drawing.Point(19, 161)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(328, 47)
        Me.Panel2.TabIndex = 6
        '
        'TcTextBox7
        '
        Me.TcTextBox7.Location = New System.Drawing.Point(129, 12)
        Me.TcTextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.TcTextBox7.Maxlength = 32767
        Me.TcTextBox7.Multiline = False
        Me.TcTextBox7.Name = "TcTextBox7"
        Me.TcTextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTextBox7.Size = New System.Drawing.Size(187, 20)
        Me.TcTextBox7.TabIndex = 2
        Me.TcTextBox7.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox7.Txt = ""
        Me.TcTextBox7.ZZBorderLine = True
        Me.TcTextBox7.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox7.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox7.ZZControlPercentage = True
        Me.TcTextBox7.ZZDisplayDecimalNoComma = False
        Me.TcTextBox7.ZZDisplayDecimalWithComma = False
        Me.TcTextBox7.ZZid1 = Nothing
        Me.TcTextBox7.ZZid2 = Nothing
        Me.TcTextBox7.ZZid3 = Nothing
        Me.TcTextBox7.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TcTextBox7.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox7.ZZMinusSign = False
        Me.TcTextBox7.ZZPercentSign = False
        Me.TcTextBox7.ZZReadOnly = False
        Me.TcTextBox7.ZZRegistrySave = False
        Me.TcTextBox7.ZZRequired = False
        Me.TcTextBox7.ZZSelectAll = False
        Me.TcTextBox7.ZZSendTab = True
        Me.TcTextBox7.ZZStopTab = False
        Me.TcTextBox7.ZZUcaseChar = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(7, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(115, 22)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "รหัสผ่าน"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(19, 29)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox7.TabIndex = 5
        Me.CheckBox7.Text = "เปลี่ยนรหัสผ่าน"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TcTextBox5)
        Me.Panel1.Controls.Add(Me.TcTextBox6)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(19, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 68)
        Me.Panel1.TabIndex = 4
        '
        'TcTextBox5
        '
        Me.TcTextBox5.Location = New System.Drawing.Point(129, 4)
        Me.TcTextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TcTextBox5.Maxlength = 32767
        Me.TcTextBox5.Multiline = False
        Me.TcTextBox5.Name = "TcTextBox5"
        Me.TcTextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TcTextBox5.Size = New System.Drawing.Size(187, 20)
        Me.TcTextBox5.TabIndex = 2
        Me.TcTextBox5.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox5.Txt = ""
        Me.TcTextBox5.ZZBorderLine = True
        Me.TcTextBox5.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox5.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox5.ZZControlPercentage = True
        Me.TcTextBox5.ZZDisplayDecimalNoComma = False
        Me.TcTextBox5.ZZDisplayDecimalWithComma = False
        Me.TcTextBox5.ZZid1 = Nothing
        Me.TcTextBox5.ZZid2 = Nothing
        Me.TcTextBox5.ZZid3 = Nothing
        Me.TcTextBox5.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TcTextBox5.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox5.ZZMinusSign = False
        Me.TcTextBox5.ZZPercentSign = False
        Me.TcTextBox5.ZZReadOnly = False
        Me.TcTextBox5.ZZRegistrySave = False
        Me.TcTextBox5.ZZRequired = False
        Me.TcTextBox5.ZZSelectAll = False
        Me.TcTextBox5.ZZSendTab = True
        Me.TcTextBox5.ZZStopTab = False
        Me.TcTextBox5.ZZUcaseChar = False
        '
        'TcTextBox6
        '
        Me.TcTextBox6.Location = New System.Drawing.Point(129, 30)
        Me.TcTextBox6.Margin = New System.Windows.Forms.Padding(5)
        Me.TcTextBox6.Maxlength = 32767
        Me.TcTextBox6.Multiline = False
        Me.TcTextBox6.Name = "TcTextBox6"
        Me.TcTextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TcTextBox6.Size = New System.Drawing.Size(187, 20)
        Me.TcTextBox6.TabIndex = 3
        Me.TcTextBox6.TextAlign = TcTextbox.AlignChoice.LEFT
        Me.TcTextBox6.Txt = ""
        Me.TcTextBox6.ZZBorderLine = True
        Me.TcTextBox6.ZZColor_BackColor = System.Drawing.Color.White
        Me.TcTextBox6.ZZColor_ForeColor = System.Drawing.SystemColors.WindowText
        Me.TcTextBox6.ZZControlPercentage = True
        Me.TcTextBox6.ZZDisplayDecimalNoComma = False
        Me.TcTextBox6.ZZDisplayDecimalWithComma = False
        Me.TcTextBox6.ZZid1 = Nothing
        Me.TcTextBox6.ZZid2 = Nothing
        Me.TcTextBox6.ZZid3 = Nothing
        Me.TcTextBox6.ZZInputType = TcTextbox.Choice1.TEXTBOX
        Me.TcTextBox6.ZZInputTypeDecimalDigit = 0
        Me.TcTextBox6.ZZMinusSign = False
        Me.TcTextBox6.ZZPercentSign = False
        Me.TcTextBox6.ZZReadOnly = False
        Me.TcTextBox6.ZZRegistrySave = False
        Me.TcTextBox6.ZZRequired = False
        Me.TcTextBox6.ZZSelectAll = False
        Me.TcTextBox6.ZZSendTab = True
        Me.TcTextBox6.ZZStopTab = False
        Me.TcTextBox6.ZZUcaseChar = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "รหัสผ่าน Admin"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "ป้อนใหม่อีกครั้ง"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TcRegister2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(900, 401)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "ลงทะเบียนโปรแกรม"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TcRegister2
        '
        Me.TcRegister2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TcRegister2.Location = New System.Drawing.Point(27, 17)
        Me.TcRegister2.Margin = New System.Windows.Forms.Padding(4)
        Me.TcRegister2.Name = "TcRegister2"
        Me.TcRegister2.Size = New System.Drawing.Size(818, 359)
        Me.TcRegister2.TabIndex = 0
        Me.TcRegister2.ZZAccessCon = " Provider=Microsoft.ACE.OLEDB.12.0;Data Source='ibsg.accdb';Persist Security Info" & _
    "=True;Jet OLEDB:Database Password=<database-password>"
        Me.TcRegister2.ZZAccessDatabase = True
        Me.TcRegister2.ZZAccessDatabase_Path = "ibsg.accdb"
        Me.TcRegister2.ZZEmail = ""
        Me.TcRegister2.ZZlicenseID = ""
        Me.TcRegister2.ZZMysqlCon = ""
        Me.TcRegister2.ZZUserID = ""
        Me.TcRegister2.ZZwebserver = ""
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(397, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 38)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "ทดสอบการเชื่อมต่อ Server"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Image = My.Resources.Resources.emblem_symbolic_link
        Me.Button15.Location = New System.Drawing.Point(1023, 435)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(79, 59)
        Me.Button15.TabIndex = 82
        Me.Button15.Text = "จบการทำงาน"
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.media_optical_burn
        Me.Button1.Location = New System.Drawing.Point(938, 435)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 59)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "จัดเก็บ"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(553, 12)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(163, 38)
        Me.Button16.TabIndex = 83
        Me.Button16.Text = "Update โปรแกรม"
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1251, 510)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Txtport)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtIp)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtIp As TcTextbox.TcTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txtport As TcTextbox.TcTextBox
    Friend WithEvents F1 As System.Windows.Forms.Label
    Friend WithEvents F2 As System.Windows.Forms.Label
    Friend WithEvents F3 As System.Windows.Forms.Label
    Friend WithEvents F4 As System.Windows.Forms.Label
    Friend WithEvents F5 As System.Windows.Forms.Label
    Friend WithEvents F6 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TcTextBox2 As TcTextbox.TcTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TcTextBox3 As TcTextbox.TcTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents id1 As System.Windows.Forms.Label
    Friend WithEvents id2 As System.Windows.Forms.Label
    Friend WithEvents id3 As System.Windows.Forms.Label
    Friend WithEvents id4 As System.Windows.Forms.Label
    Friend WithEvents id5 As System.Windows.Forms.Label
    Friend WithEvents id6 As System.Windows.Forms.Label
    Friend WithEvents CboPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboFont As System.Windows.Forms.ComboBox
    Friend WithEvents cbosize As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TcTextBox1 As TcTextbox.TcTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TcTextBox4 As TcTextbox.TcTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TcTextBox6 As TcTextbox.TcTextBox
    Friend WithEvents TcTextBox5 As TcTextbox.TcTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TcTextBox7 As TcTextbox.TcTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TcRegister1 As TcRegister.TCRegister
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TcRegister2 As TcRegister.TCRegister
End Class
