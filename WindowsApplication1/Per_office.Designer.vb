<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Per_office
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cbstr1 = New System.Windows.Forms.ComboBox()
        Me.txtSrt1 = New System.Windows.Forms.TextBox()
        Me.btnSearch_off = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_idoff = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_fname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_lname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RBsex1 = New System.Windows.Forms.RadioButton()
        Me.RBsex2 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dayp_born = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_old = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.stat1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tele_num = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHo = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtsw = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtalley = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtcou = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtprov = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPost = New System.Windows.Forms.TextBox()
        Me.save_off = New System.Windows.Forms.Button()
        Me.edit_off = New System.Windows.Forms.Button()
        Me.del_off = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Cbstr1)
        Me.GroupBox1.Controls.Add(Me.txtSrt1)
        Me.GroupBox1.Controls.Add(Me.btnSearch_off)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 80)
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "ค้นหาข้อมูลโดย :"
        '
        'Cbstr1
        '
        Me.Cbstr1.FormattingEnabled = True
        Me.Cbstr1.Items.AddRange(New Object() {"เลขที่บัตรประจำตัว"})
        Me.Cbstr1.Location = New System.Drawing.Point(140, 25)
        Me.Cbstr1.Name = "Cbstr1"
        Me.Cbstr1.Size = New System.Drawing.Size(220, 37)
        Me.Cbstr1.TabIndex = 1
        '
        'txtSrt1
        '
        Me.txtSrt1.Location = New System.Drawing.Point(370, 25)
        Me.txtSrt1.Name = "txtSrt1"
        Me.txtSrt1.Size = New System.Drawing.Size(300, 37)
        Me.txtSrt1.TabIndex = 2
        '
        'btnSearch_off
        '
        Me.btnSearch_off.Location = New System.Drawing.Point(680, 22)
        Me.btnSearch_off.Name = "btnSearch_off"
        Me.btnSearch_off.Size = New System.Drawing.Size(150, 42)
        Me.btnSearch_off.Text = "ค้นหา"
        Me.btnSearch_off.UseVisualStyleBackColor = True
        Me.btnSearch_off.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "เลขบัตรประจำตัว :"
        '
        'txt_idoff
        '
        Me.txt_idoff.Location = New System.Drawing.Point(152, 100)
        Me.txt_idoff.Name = "txt_idoff"
        Me.txt_idoff.Size = New System.Drawing.Size(476, 37)
        Me.txt_idoff.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ชื่อจริง :"
        '
        'txt_fname
        '
        Me.txt_fname.Location = New System.Drawing.Point(110, 150)
        Me.txt_fname.Name = "txt_fname"
        Me.txt_fname.Size = New System.Drawing.Size(231, 37)
        Me.txt_fname.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(356, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "นามสกุล :"
        '
        'txt_lname
        '
        Me.txt_lname.Location = New System.Drawing.Point(450, 150)
        Me.txt_lname.Name = "txt_lname"
        Me.txt_lname.Size = New System.Drawing.Size(231, 37)
        Me.txt_lname.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 203)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "เพศ :"
        '
        'RBsex1
        '
        Me.RBsex1.AutoSize = True
        Me.RBsex1.TabStop = True
        Me.RBsex1.Location = New System.Drawing.Point(80, 200)
        Me.RBsex1.Name = "RBsex1"
        Me.RBsex1.Size = New System.Drawing.Size(60, 33)
        Me.RBsex1.Text = "ชาย"
        Me.RBsex1.TabIndex = 11
        '
        'RBsex2
        '
        Me.RBsex2.AutoSize = True
        Me.RBsex2.TabStop = True
        Me.RBsex2.Location = New System.Drawing.Point(150, 200)
        Me.RBsex2.Name = "RBsex2"
        Me.RBsex2.Size = New System.Drawing.Size(60, 33)
        Me.RBsex2.Text = "หญิง"
        Me.RBsex2.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(220, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "วัน/เดือน/ปีเกิด :"
        '
        'dayp_born
        '
        Me.dayp_born.MaxDate = New Date(2020, 10, 31, 0, 0, 0, 0)
        Me.dayp_born.MinDate = New Date(1957, 1, 1, 0, 0, 0, 0)
        Me.dayp_born.Value = New Date(2020, 10, 31, 0, 0, 0, 0)
        Me.dayp_born.Location = New System.Drawing.Point(368, 200)
        Me.dayp_born.Name = "dayp_born"
        Me.dayp_born.Size = New System.Drawing.Size(200, 37)
        Me.dayp_born.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(583, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "อายุ :"
        '
        'lbl_old
        '
        Me.lbl_old.AutoSize = True
        Me.lbl_old.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_old.Location = New System.Drawing.Point(659, 203)
        Me.lbl_old.Name = "lbl_old"
        Me.lbl_old.Size = New System.Drawing.Size(170, 31)
        Me.lbl_old.Text = "(คำนวณจากวันเดือนปีเกิด)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 253)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "สถานะภาพ :"
        '
        'stat1
        '
        Me.stat1.FormattingEnabled = True
        Me.stat1.Items.AddRange(New Object() {"โสด", "สมรส", "หย่าร้าง"})
        Me.stat1.Location = New System.Drawing.Point(110, 250)
        Me.stat1.Name = "stat1"
        Me.stat1.Size = New System.Drawing.Size(155, 37)
        Me.stat1.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(280, 253)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "เบอร์ติดต่อ :"
        '
        'tele_num
        '
        Me.tele_num.Location = New System.Drawing.Point(398, 250)
        Me.tele_num.Name = "tele_num"
        Me.tele_num.Size = New System.Drawing.Size(233, 37)
        Me.tele_num.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "ที่อยู่บ้านเลขที่ :"
        '
        'txtHo
        '
        Me.txtHo.Location = New System.Drawing.Point(164, 300)
        Me.txtHo.Name = "txtHo"
        Me.txtHo.Size = New System.Drawing.Size(100, 37)
        Me.txtHo.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(279, 303)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "หมู่ :"
        '
        'txtsw
        '
        Me.txtsw.Location = New System.Drawing.Point(355, 300)
        Me.txtsw.Name = "txtsw"
        Me.txtsw.Size = New System.Drawing.Size(79, 37)
        Me.txtsw.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(449, 303)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "ซอย :"
        '
        'txtalley
        '
        Me.txtalley.Location = New System.Drawing.Point(519, 300)
        Me.txtalley.Name = "txtalley"
        Me.txtalley.Size = New System.Drawing.Size(170, 37)
        Me.txtalley.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 353)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "ถนน :"
        '
        'txtRo
        '
        Me.txtRo.Location = New System.Drawing.Point(80, 350)
        Me.txtRo.Name = "txtRo"
        Me.txtRo.Size = New System.Drawing.Size(182, 37)
        Me.txtRo.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(277, 353)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "ตำบล :"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(353, 350)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(184, 37)
        Me.txtdis.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(552, 353)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "อำเภอ :"
        '
        'txtcou
        '
        Me.txtcou.Location = New System.Drawing.Point(634, 350)
        Me.txtcou.Name = "txtcou"
        Me.txtcou.Size = New System.Drawing.Size(170, 37)
        Me.txtcou.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 403)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "จังหวัด :"
        '
        'txtprov
        '
        Me.txtprov.Location = New System.Drawing.Point(104, 400)
        Me.txtprov.Name = "txtprov"
        Me.txtprov.Size = New System.Drawing.Size(182, 37)
        Me.txtprov.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(301, 403)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "รหัสไปรษณีย์ :"
        '
        'txtPost
        '
        Me.txtPost.Location = New System.Drawing.Point(425, 400)
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(147, 37)
        Me.txtPost.TabIndex = 36
        '
        'save_off
        '
        Me.save_off.Location = New System.Drawing.Point(10, 450)
        Me.save_off.Name = "save_off"
        Me.save_off.Size = New System.Drawing.Size(160, 50)
        Me.save_off.Text = "บันทึกข้อมูล"
        Me.save_off.UseVisualStyleBackColor = True
        Me.save_off.TabIndex = 37
        '
        'edit_off
        '
        Me.edit_off.Location = New System.Drawing.Point(190, 450)
        Me.edit_off.Name = "edit_off"
        Me.edit_off.Size = New System.Drawing.Size(160, 50)
        Me.edit_off.Text = "แก้ไขข้อมูล"
        Me.edit_off.UseVisualStyleBackColor = True
        Me.edit_off.TabIndex = 38
        '
        'del_off
        '
        Me.del_off.Location = New System.Drawing.Point(370, 450)
        Me.del_off.Name = "del_off"
        Me.del_off.Size = New System.Drawing.Size(160, 50)
        Me.del_off.Text = "ลบข้อมูล"
        Me.del_off.UseVisualStyleBackColor = True
        Me.del_off.TabIndex = 39
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(550, 450)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 50)
        Me.Button1.Text = "ล้าง ข้อมูล"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.TabIndex = 40
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 450)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 50)
        Me.Button7.Text = "กลับหน้าจัดการข้อมูลพื้นฐาน"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.TabIndex = 41
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(10, 515)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1000, 250)
        Me.DataGridView1.TabIndex = 42
        '
        'Per_office
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 780)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_idoff)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_fname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_lname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RBsex1)
        Me.Controls.Add(Me.RBsex2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dayp_born)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_old)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.stat1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tele_num)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtHo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtsw)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtalley)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtRo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtcou)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtprov)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtPost)
        Me.Controls.Add(Me.save_off)
        Me.Controls.Add(Me.edit_off)
        Me.Controls.Add(Me.del_off)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Name = "Per_office"
        Me.Text = "จัดการข้อมูลอาสาสมัคร อสม."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cbstr1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSrt1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch_off As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_idoff As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_fname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_lname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RBsex1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBsex2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dayp_born As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_old As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents stat1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tele_num As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtHo As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtsw As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtalley As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtRo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtcou As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtprov As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPost As System.Windows.Forms.TextBox
    Friend WithEvents save_off As System.Windows.Forms.Button
    Friend WithEvents edit_off As System.Windows.Forms.Button
    Friend WithEvents del_off As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
