<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class coupon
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(coupon))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TcTCon = New TcTextbox.TcTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TcTxtID = New TcTextbox.TcTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.notxt = New TcTextbox.TcTextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TctxtRoom = New TcTextbox.TcTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(130, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ประเภทคูปอง :"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(253, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(302, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(180, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "จำนวน:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(142, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "เก็บข้อมูล ID:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(253, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(856, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(154, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "สถานะการเชื่อมต่อ Server"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(752, 402)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 23)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Connect Server"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(47, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 39)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "F1"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Location = New System.Drawing.Point(131, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Visible = False
        '
        'PrintDocument1
        '
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TcTCon)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.notxt)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(0, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 338)
        Me.Panel1.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(355, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 24)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "(Concurrent)"
        '
        'TcTCon
        '
        Me.TcTCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TcTCon.Location = New System.Drawing.Point(253, 187)
        Me.TcTCon.Margin = New System.Windows.Forms.Padding(4)
        Me.TcTCon.Maxlength = 1
        Me.TcTCon.Multiline = False
        Me.TcTCon.Name = "TcTCon"
        Me.TcTCon.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTCon.Size = New System.Drawing.Size(91, 29)
        Me.TcTCon.TabIndex = 21
        Me.TcTCon.TextAlign = TcTextbox.AlignChoice.Left
        Me.TcTCon.Txt = "1"
        Me.TcTCon.ZZDisplayDecimalNoComma = False
        Me.TcTCon.ZZDisplayDecimalWithComma = False
        Me.TcTCon.ZZInputType = TcTextbox.Choice1.Numeric
        Me.TcTCon.ZZInputTypeDecimalDigit = 0
        Me.TcTCon.ZZMinusSign = False
        Me.TcTCon.ZZPercentSign = False
        Me.TcTCon.ZZRequired = False
        Me.TcTCon.ZZSelectAll = False
        Me.TcTCon.ZZSendTab = True
        Me.TcTCon.ZZStopTab = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(12, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(239, 24)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "จำนวนเครื่องที่สามารถใช้งานได้:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TcTxtID)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.ForeColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(119, 217)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(436, 38)
        Me.Panel3.TabIndex = 19
        Me.Panel3.Visible = False
        '
        'TcTxtID
        '
        Me.TcTxtID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TcTxtID.Location = New System.Drawing.Point(134, 4)
        Me.TcTxtID.Margin = New System.Windows.Forms.Padding(4)
        Me.TcTxtID.Maxlength = 20
        Me.TcTxtID.Multiline = False
        Me.TcTxtID.Name = "TcTxtID"
        Me.TcTxtID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TcTxtID.Size = New System.Drawing.Size(240, 29)
        Me.TcTxtID.TabIndex = 4
        Me.TcTxtID.TextAlign = TcTextbox.AlignChoice.Left
        Me.TcTxtID.Txt = ""
        Me.TcTxtID.ZZDisplayDecimalNoComma = False
        Me.TcTxtID.ZZDisplayDecimalWithComma = False
        Me.TcTxtID.ZZInputType = TcTextbox.Choice1.Blank
        Me.TcTxtID.ZZInputTypeDecimalDigit = 0
        Me.TcTxtID.ZZMinusSign = False
        Me.TcTxtID.ZZPercentSign = False
        Me.TcTxtID.ZZRequired = False
        Me.TcTxtID.ZZSelectAll = False
        Me.TcTxtID.ZZSendTab = True
        Me.TcTxtID.ZZStopTab = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "ข้อมูลห้อง /ID"
        '
        'notxt
        '
        Me.notxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.notxt.Location = New System.Drawing.Point(253, 155)
        Me.notxt.Margin = New System.Windows.Forms.Padding(4)
        Me.notxt.Maxlength = 5
        Me.notxt.Multiline = False
        Me.notxt.Name = "notxt"
        Me.notxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.notxt.Size = New System.Drawing.Size(91, 29)
        Me.notxt.TabIndex = 3
        Me.notxt.TextAlign = TcTextbox.AlignChoice.Left
        Me.notxt.Txt = "1"
        Me.notxt.ZZDisplayDecimalNoComma = False
        Me.notxt.ZZDisplayDecimalWithComma = False
        Me.notxt.ZZInputType = TcTextbox.Choice1.Numeric
        Me.notxt.ZZInputTypeDecimalDigit = 0
        Me.notxt.ZZMinusSign = False
        Me.notxt.ZZPercentSign = False
        Me.notxt.ZZRequired = False
        Me.notxt.ZZSelectAll = False
        Me.notxt.ZZSendTab = True
        Me.notxt.ZZStopTab = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Gray
        Me.CheckBox3.Location = New System.Drawing.Point(601, 38)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(201, 28)
        Me.CheckBox3.TabIndex = 13
        Me.CheckBox3.Text = "พิมพ์ออกเป็นชุดตามห้อง"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(3, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(231, 180)
        Me.ListBox1.TabIndex = 14
        '
        'TctxtRoom
        '
        Me.TctxtRoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TctxtRoom.Location = New System.Drawing.Point(7, 214)
        Me.TctxtRoom.Margin = New System.Windows.Forms.Padding(4)
        Me.TctxtRoom.Maxlength = 5
        Me.TctxtRoom.Multiline = False
        Me.TctxtRoom.Name = "TctxtRoom"
        Me.TctxtRoom.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TctxtRoom.Size = New System.Drawing.Size(227, 29)
        Me.TctxtRoom.TabIndex = 15
        Me.TctxtRoom.TextAlign = TcTextbox.AlignChoice.Left
        Me.TctxtRoom.Txt = ""
        Me.TctxtRoom.ZZDisplayDecimalNoComma = False
        Me.TctxtRoom.ZZDisplayDecimalWithComma = False
        Me.TctxtRoom.ZZInputType = TcTextbox.Choice1.Numeric
        Me.TctxtRoom.ZZInputTypeDecimalDigit = 0
        Me.TctxtRoom.ZZMinusSign = False
        Me.TctxtRoom.ZZPercentSign = False
        Me.TctxtRoom.ZZRequired = False
        Me.TctxtRoom.ZZSelectAll = False
        Me.TctxtRoom.ZZSendTab = False
        Me.TctxtRoom.ZZStopTab = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(3, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "หมายเลขห้อง"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TctxtRoom)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ListBox1)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(601, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(343, 273)
        Me.Panel2.TabIndex = 18
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.view_refresh
        Me.Button5.Location = New System.Drawing.Point(240, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 68)
        Me.Button5.TabIndex = 18
        Me.Button5.Text = "ลบหมด"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.list_remove
        Me.Button4.Location = New System.Drawing.Point(240, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 68)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "ลบออก"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1106, 437)
        Me.ShapeContainer1.TabIndex = 19
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 585
        Me.LineShape1.X2 = 585
        Me.LineShape1.Y1 = 360
        Me.LineShape1.Y2 = 14
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.system_run
        Me.Button1.Location = New System.Drawing.Point(1058, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 33)
        Me.Button1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Button1, "ตั่งค่าพื้นฐานต่างๆ")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.document_print
        Me.Button2.Location = New System.Drawing.Point(943, 367)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 59)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "พิมพ์ [F9]"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Image = My.Resources.Resources.emblem_symbolic_link
        Me.Button15.Location = New System.Drawing.Point(1023, 366)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(79, 59)
        Me.Button15.TabIndex = 83
        Me.Button15.Text = "จบการทำงาน"
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(3, 388)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(447, 16)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Example Co., Ltd. 1 Example Road, Example City 10000 Tel. 000-000-0000"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(3, 409)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(234, 16)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Support Email : support@vendor.example"
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.network_transmit_receive
        Me.Button6.Location = New System.Drawing.Point(1016, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(36, 33)
        Me.Button6.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.Button6, "กดเพื่อลองเชื่อมต่อใหม่")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'coupon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1106, 437)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "coupon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Instant Coupon"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents notxt As TcTextbox.TcTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TctxtRoom As TcTextbox.TcTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TcTxtID As TcTextbox.TcTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TcTCon As TcTextbox.TcTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button

End Class
