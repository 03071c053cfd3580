<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BasicForm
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.del_per = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.edit_per = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.save_per = New System.Windows.Forms.Button()
        Me.dayp_born = New System.Windows.Forms.DateTimePicker()
        Me.stat1 = New System.Windows.Forms.ComboBox()
        Me.RBsex2 = New System.Windows.Forms.RadioButton()
        Me.RBsex1 = New System.Windows.Forms.RadioButton()
        Me.tele_num = New System.Windows.Forms.TextBox()
        Me.txt_lname = New System.Windows.Forms.TextBox()
        Me.txtcou = New System.Windows.Forms.TextBox()
        Me.txtalley = New System.Windows.Forms.TextBox()
        Me.txtPost = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txtsw = New System.Windows.Forms.TextBox()
        Me.txtprov = New System.Windows.Forms.TextBox()
        Me.txtRo = New System.Windows.Forms.TextBox()
        Me.txtHo = New System.Windows.Forms.TextBox()
        Me.txt_fname = New System.Windows.Forms.TextBox()
        Me.txt_idper = New System.Windows.Forms.TextBox()
        Me.lbl_old = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnSearch_per = New System.Windows.Forms.Button()
        Me.txtSrt1 = New System.Windows.Forms.TextBox()
        Me.Cbstr1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.del_res = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.edit_res = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.save_Res = New System.Windows.Forms.Button()
        Me.Tele_Res = New System.Windows.Forms.TextBox()
        Me.Res_cou = New System.Windows.Forms.TextBox()
        Me.Res_alley = New System.Windows.Forms.TextBox()
        Me.Res_Post = New System.Windows.Forms.TextBox()
        Me.Res_dis = New System.Windows.Forms.TextBox()
        Me.Res_sw = New System.Windows.Forms.TextBox()
        Me.Res_Pro = New System.Windows.Forms.TextBox()
        Me.Res_Road = New System.Windows.Forms.TextBox()
        Me.Res_Num = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtNameRes = New System.Windows.Forms.TextBox()
        Me.txtIdRes = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnsRes = New System.Windows.Forms.Button()
        Me.txtResstr = New System.Windows.Forms.TextBox()
        Me.CbRes = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.DGV_Devi = New System.Windows.Forms.DataGridView()
        Me.del_heat = New System.Windows.Forms.Button()
        Me.edit_heat = New System.Windows.Forms.Button()
        Me.save_heat = New System.Windows.Forms.Button()
        Me.qty_de = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.type_de = New System.Windows.Forms.ComboBox()
        Me.name_devi = New System.Windows.Forms.TextBox()
        Me.id_device = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnHeart = New System.Windows.Forms.Button()
        Me.txtHsea = New System.Windows.Forms.TextBox()
        Me.CbHeart = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Bt_off = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DGV_Devi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(217, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(920, 807)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.del_per)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.edit_per)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.save_per)
        Me.TabPage1.Controls.Add(Me.dayp_born)
        Me.TabPage1.Controls.Add(Me.stat1)
        Me.TabPage1.Controls.Add(Me.RBsex2)
        Me.TabPage1.Controls.Add(Me.RBsex1)
        Me.TabPage1.Controls.Add(Me.tele_num)
        Me.TabPage1.Controls.Add(Me.txt_lname)
        Me.TabPage1.Controls.Add(Me.txtcou)
        Me.TabPage1.Controls.Add(Me.txtalley)
        Me.TabPage1.Controls.Add(Me.txtPost)
        Me.TabPage1.Controls.Add(Me.txtdis)
        Me.TabPage1.Controls.Add(Me.txtsw)
        Me.TabPage1.Controls.Add(Me.txtprov)
        Me.TabPage1.Controls.Add(Me.txtRo)
        Me.TabPage1.Controls.Add(Me.txtHo)
        Me.TabPage1.Controls.Add(Me.txt_fname)
        Me.TabPage1.Controls.Add(Me.txt_idper)
        Me.TabPage1.Controls.Add(Me.lbl_old)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 38)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(912, 765)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "จัดการข้อมูลบุคคล"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(827, 680)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 66)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "ล้าง ข้อมูล"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'del_per
        '
        Me.del_per.Location = New System.Drawing.Point(591, 684)
        Me.del_per.Name = "del_per"
        Me.del_per.Size = New System.Drawing.Size(204, 62)
        Me.del_per.TabIndex = 12
        Me.del_per.Text = "ลบข้อมูล"
        Me.del_per.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(754, 432)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 117)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "แสดงข้อมูลแบบรายการ"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'edit_per
        '
        Me.edit_per.Location = New System.Drawing.Point(340, 684)
        Me.edit_per.Name = "edit_per"
        Me.edit_per.Size = New System.Drawing.Size(204, 62)
        Me.edit_per.TabIndex = 11
        Me.edit_per.Text = "แก้ไขข้อมูล"
        Me.edit_per.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(754, 258)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 117)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "แสดงข้อมูลประวัติสุขภาพ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'save_per
        '
        Me.save_per.Location = New System.Drawing.Point(89, 684)
        Me.save_per.Name = "save_per"
        Me.save_per.Size = New System.Drawing.Size(204, 62)
        Me.save_per.TabIndex = 10
        Me.save_per.Text = "บันทึกข้อมูล"
        Me.save_per.UseVisualStyleBackColor = True
        '
        'dayp_born
        '
        Me.dayp_born.Location = New System.Drawing.Point(388, 392)
        Me.dayp_born.MaxDate = New Date(2020, 10, 31, 0, 0, 0, 0)
        Me.dayp_born.MinDate = New Date(1957, 1, 1, 0, 0, 0, 0)
        Me.dayp_born.Name = "dayp_born"
        Me.dayp_born.Size = New System.Drawing.Size(200, 37)
        Me.dayp_born.TabIndex = 9
        Me.dayp_born.Value = New Date(2020, 10, 31, 0, 0, 0, 0)
        '
        'stat1
        '
        Me.stat1.FormattingEnabled = True
        Me.stat1.Items.AddRange(New Object() {"โสด", "สมรส", "หย่าร้าง"})
        Me.stat1.Location = New System.Drawing.Point(134, 446)
        Me.stat1.Name = "stat1"
        Me.stat1.Size = New System.Drawing.Size(155, 37)
        Me.stat1.TabIndex = 8
        '
        'RBsex2
        '
        Me.RBsex2.AutoSize = True
        Me.RBsex2.Location = New System.Drawing.Point(193, 396)
        Me.RBsex2.Name = "RBsex2"
        Me.RBsex2.Size = New System.Drawing.Size(59, 33)
        Me.RBsex2.TabIndex = 7
        Me.RBsex2.TabStop = True
        Me.RBsex2.Text = "หญิง"
        Me.RBsex2.UseVisualStyleBackColor = True
        '
        'RBsex1
        '
        Me.RBsex1.AutoSize = True
        Me.RBsex1.Location = New System.Drawing.Point(134, 396)
        Me.RBsex1.Name = "RBsex1"
        Me.RBsex1.Size = New System.Drawing.Size(53, 33)
        Me.RBsex1.TabIndex = 7
        Me.RBsex1.TabStop = True
        Me.RBsex1.Text = "ชาย"
        Me.RBsex1.UseVisualStyleBackColor = True
        '
        'tele_num
        '
        Me.tele_num.Location = New System.Drawing.Point(388, 446)
        Me.tele_num.Name = "tele_num"
        Me.tele_num.Size = New System.Drawing.Size(233, 37)
        Me.tele_num.TabIndex = 6
        '
        'txt_lname
        '
        Me.txt_lname.Location = New System.Drawing.Point(461, 338)
        Me.txt_lname.Name = "txt_lname"
        Me.txt_lname.Size = New System.Drawing.Size(231, 37)
        Me.txt_lname.TabIndex = 6
        '
        'txtcou
        '
        Me.txtcou.Location = New System.Drawing.Point(649, 560)
        Me.txtcou.Name = "txtcou"
        Me.txtcou.Size = New System.Drawing.Size(170, 37)
        Me.txtcou.TabIndex = 6
        '
        'txtalley
        '
        Me.txtalley.Location = New System.Drawing.Point(461, 504)
        Me.txtalley.Name = "txtalley"
        Me.txtalley.Size = New System.Drawing.Size(170, 37)
        Me.txtalley.TabIndex = 6
        '
        'txtPost
        '
        Me.txtPost.Location = New System.Drawing.Point(425, 616)
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(147, 37)
        Me.txtPost.TabIndex = 6
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(382, 560)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(184, 37)
        Me.txtdis.TabIndex = 6
        '
        'txtsw
        '
        Me.txtsw.Location = New System.Drawing.Point(297, 504)
        Me.txtsw.Name = "txtsw"
        Me.txtsw.Size = New System.Drawing.Size(79, 37)
        Me.txtsw.TabIndex = 6
        '
        'txtprov
        '
        Me.txtprov.Location = New System.Drawing.Point(134, 616)
        Me.txtprov.Name = "txtprov"
        Me.txtprov.Size = New System.Drawing.Size(182, 37)
        Me.txtprov.TabIndex = 6
        '
        'txtRo
        '
        Me.txtRo.Location = New System.Drawing.Point(134, 560)
        Me.txtRo.Name = "txtRo"
        Me.txtRo.Size = New System.Drawing.Size(182, 37)
        Me.txtRo.TabIndex = 6
        '
        'txtHo
        '
        Me.txtHo.Location = New System.Drawing.Point(134, 504)
        Me.txtHo.Name = "txtHo"
        Me.txtHo.Size = New System.Drawing.Size(100, 37)
        Me.txtHo.TabIndex = 6
        '
        'txt_fname
        '
        Me.txt_fname.Location = New System.Drawing.Point(134, 338)
        Me.txt_fname.Name = "txt_fname"
        Me.txt_fname.Size = New System.Drawing.Size(231, 37)
        Me.txt_fname.TabIndex = 6
        '
        'txt_idper
        '
        Me.txt_idper.Location = New System.Drawing.Point(134, 281)
        Me.txt_idper.Name = "txt_idper"
        Me.txt_idper.Size = New System.Drawing.Size(476, 37)
        Me.txt_idper.TabIndex = 6
        '
        'lbl_old
        '
        Me.lbl_old.AutoSize = True
        Me.lbl_old.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_old.Location = New System.Drawing.Point(649, 398)
        Me.lbl_old.Name = "lbl_old"
        Me.lbl_old.Size = New System.Drawing.Size(170, 31)
        Me.lbl_old.TabIndex = 5
        Me.lbl_old.Text = "(คำนวณจากวันเดือนปีเกิด)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(600, 398)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 29)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "อายุ :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(292, 449)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 29)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "เบอร์ติดต่อ :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(268, 398)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 29)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "วัน/เดือน/ปีเกิด :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(383, 341)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 29)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "นามสกุล :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(84, 398)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 29)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "เพศ :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(587, 563)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 29)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "อำเภอ :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(408, 507)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 29)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "ซอย :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(41, 449)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 29)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "สถานะภาพ :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(322, 619)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 29)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "รหัสไปรษณีย์ :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(322, 563)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 29)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "ตำบล :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(249, 507)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 29)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "หมู่ :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(65, 619)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 29)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "จังหวัด :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(78, 563)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 29)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "ถนน :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(26, 507)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 29)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "ที่อยู่บ้านเลขที่ :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(69, 341)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 29)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ชื่อจริง :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 284)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "เลขบัตรประจำตัว :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSearch_per)
        Me.GroupBox1.Controls.Add(Me.txtSrt1)
        Me.GroupBox1.Controls.Add(Me.Cbstr1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(908, 235)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'btnSearch_per
        '
        Me.btnSearch_per.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_per.Location = New System.Drawing.Point(358, 169)
        Me.btnSearch_per.Name = "btnSearch_per"
        Me.btnSearch_per.Size = New System.Drawing.Size(213, 42)
        Me.btnSearch_per.TabIndex = 3
        Me.btnSearch_per.Text = "ค้นหา"
        Me.btnSearch_per.UseVisualStyleBackColor = True
        '
        'txtSrt1
        '
        Me.txtSrt1.Location = New System.Drawing.Point(10, 110)
        Me.txtSrt1.Name = "txtSrt1"
        Me.txtSrt1.Size = New System.Drawing.Size(891, 37)
        Me.txtSrt1.TabIndex = 2
        '
        'Cbstr1
        '
        Me.Cbstr1.FormattingEnabled = True
        Me.Cbstr1.Items.AddRange(New Object() {"เลขที่บัตรประจำตัว", "ชื่อจริง", "บ้านเลขที่"})
        Me.Cbstr1.Location = New System.Drawing.Point(358, 36)
        Me.Cbstr1.Name = "Cbstr1"
        Me.Cbstr1.Size = New System.Drawing.Size(284, 37)
        Me.Cbstr1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(244, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ค้นหาข้อมูลโดย :"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.del_res)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.edit_res)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.save_Res)
        Me.TabPage2.Controls.Add(Me.Tele_Res)
        Me.TabPage2.Controls.Add(Me.Res_cou)
        Me.TabPage2.Controls.Add(Me.Res_alley)
        Me.TabPage2.Controls.Add(Me.Res_Post)
        Me.TabPage2.Controls.Add(Me.Res_dis)
        Me.TabPage2.Controls.Add(Me.Res_sw)
        Me.TabPage2.Controls.Add(Me.Res_Pro)
        Me.TabPage2.Controls.Add(Me.Res_Road)
        Me.TabPage2.Controls.Add(Me.Res_Num)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.txtNameRes)
        Me.TabPage2.Controls.Add(Me.txtIdRes)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 38)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(912, 765)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "จัดการข้อมูลร้านอาหาร"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(828, 682)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 66)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "ล้าง ข้อมูล"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'del_res
        '
        Me.del_res.Location = New System.Drawing.Point(591, 684)
        Me.del_res.Name = "del_res"
        Me.del_res.Size = New System.Drawing.Size(204, 62)
        Me.del_res.TabIndex = 51
        Me.del_res.Text = "ลบข้อมูล"
        Me.del_res.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(754, 426)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(135, 117)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "แสดงข้อมูลแบบรายการ"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'edit_res
        '
        Me.edit_res.Location = New System.Drawing.Point(340, 684)
        Me.edit_res.Name = "edit_res"
        Me.edit_res.Size = New System.Drawing.Size(204, 62)
        Me.edit_res.TabIndex = 50
        Me.edit_res.Text = "แก้ไขข้อมูล"
        Me.edit_res.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(754, 258)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(135, 117)
        Me.Button11.TabIndex = 14
        Me.Button11.Text = "แสดงข้อมูลสุขอนามัย"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'save_Res
        '
        Me.save_Res.Location = New System.Drawing.Point(89, 684)
        Me.save_Res.Name = "save_Res"
        Me.save_Res.Size = New System.Drawing.Size(204, 62)
        Me.save_Res.TabIndex = 49
        Me.save_Res.Text = "บันทึกข้อมูล"
        Me.save_Res.UseVisualStyleBackColor = True
        '
        'Tele_Res
        '
        Me.Tele_Res.Location = New System.Drawing.Point(134, 450)
        Me.Tele_Res.Name = "Tele_Res"
        Me.Tele_Res.Size = New System.Drawing.Size(285, 37)
        Me.Tele_Res.TabIndex = 37
        '
        'Res_cou
        '
        Me.Res_cou.Location = New System.Drawing.Point(134, 619)
        Me.Res_cou.Name = "Res_cou"
        Me.Res_cou.Size = New System.Drawing.Size(170, 37)
        Me.Res_cou.TabIndex = 36
        '
        'Res_alley
        '
        Me.Res_alley.Location = New System.Drawing.Point(461, 505)
        Me.Res_alley.Name = "Res_alley"
        Me.Res_alley.Size = New System.Drawing.Size(170, 37)
        Me.Res_alley.TabIndex = 34
        '
        'Res_Post
        '
        Me.Res_Post.Location = New System.Drawing.Point(697, 622)
        Me.Res_Post.Name = "Res_Post"
        Me.Res_Post.Size = New System.Drawing.Size(147, 37)
        Me.Res_Post.TabIndex = 35
        '
        'Res_dis
        '
        Me.Res_dis.Location = New System.Drawing.Point(388, 561)
        Me.Res_dis.Name = "Res_dis"
        Me.Res_dis.Size = New System.Drawing.Size(184, 37)
        Me.Res_dis.TabIndex = 39
        '
        'Res_sw
        '
        Me.Res_sw.Location = New System.Drawing.Point(297, 505)
        Me.Res_sw.Name = "Res_sw"
        Me.Res_sw.Size = New System.Drawing.Size(79, 37)
        Me.Res_sw.TabIndex = 43
        '
        'Res_Pro
        '
        Me.Res_Pro.Location = New System.Drawing.Point(388, 622)
        Me.Res_Pro.Name = "Res_Pro"
        Me.Res_Pro.Size = New System.Drawing.Size(182, 37)
        Me.Res_Pro.TabIndex = 44
        '
        'Res_Road
        '
        Me.Res_Road.Location = New System.Drawing.Point(134, 561)
        Me.Res_Road.Name = "Res_Road"
        Me.Res_Road.Size = New System.Drawing.Size(182, 37)
        Me.Res_Road.TabIndex = 42
        '
        'Res_Num
        '
        Me.Res_Num.Location = New System.Drawing.Point(134, 505)
        Me.Res_Num.Name = "Res_Num"
        Me.Res_Num.Size = New System.Drawing.Size(100, 37)
        Me.Res_Num.TabIndex = 40
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(413, 338)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(197, 37)
        Me.TextBox2.TabIndex = 41
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(134, 338)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(182, 37)
        Me.TextBox1.TabIndex = 41
        '
        'txtNameRes
        '
        Me.txtNameRes.Location = New System.Drawing.Point(134, 393)
        Me.txtNameRes.Name = "txtNameRes"
        Me.txtNameRes.Size = New System.Drawing.Size(476, 37)
        Me.txtNameRes.TabIndex = 41
        '
        'txtIdRes
        '
        Me.txtIdRes.Location = New System.Drawing.Point(134, 281)
        Me.txtIdRes.Name = "txtIdRes"
        Me.txtIdRes.Size = New System.Drawing.Size(476, 37)
        Me.txtIdRes.TabIndex = 33
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(44, 453)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 29)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "เบอร์ติดต่อ :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(72, 622)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 29)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "อำเภอ :"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(244, 508)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 29)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "หมู่ :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(408, 508)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 29)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "ซอย :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(586, 625)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 29)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "รหัสไปรษณีย์ :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(322, 564)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 29)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "ตำบล :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(249, 453)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 29)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = "หมู่ :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(313, 625)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 29)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "จังหวัด :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(78, 564)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 29)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "ถนน :"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(335, 341)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 29)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "นามสกุล :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 341)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 29)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "ชื่อผู้ประกอบการ :"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(23, 508)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(105, 29)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "ที่ตั้ง บ้านเลขที่ :"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(31, 396)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(97, 29)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "ชื่อร้านอาหาร :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 284)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 29)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "เลขที่ประจำร้าน :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnsRes)
        Me.GroupBox2.Controls.Add(Me.txtResstr)
        Me.GroupBox2.Controls.Add(Me.CbRes)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(908, 235)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        '
        'btnsRes
        '
        Me.btnsRes.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsRes.Location = New System.Drawing.Point(358, 169)
        Me.btnsRes.Name = "btnsRes"
        Me.btnsRes.Size = New System.Drawing.Size(213, 42)
        Me.btnsRes.TabIndex = 3
        Me.btnsRes.Text = "ค้นหา"
        Me.btnsRes.UseVisualStyleBackColor = True
        '
        'txtResstr
        '
        Me.txtResstr.Location = New System.Drawing.Point(6, 126)
        Me.txtResstr.Name = "txtResstr"
        Me.txtResstr.Size = New System.Drawing.Size(892, 37)
        Me.txtResstr.TabIndex = 2
        '
        'CbRes
        '
        Me.CbRes.FormattingEnabled = True
        Me.CbRes.Items.AddRange(New Object() {"เลขที่ประจำร้าน", "ชิ้อร้านอาหาร", "บ้านเลขที่"})
        Me.CbRes.Location = New System.Drawing.Point(358, 36)
        Me.CbRes.Name = "CbRes"
        Me.CbRes.Size = New System.Drawing.Size(284, 37)
        Me.CbRes.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(244, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 29)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "ค้นหาข้อมูลโดย :"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button18)
        Me.TabPage3.Controls.Add(Me.Button19)
        Me.TabPage3.Controls.Add(Me.DGV_Devi)
        Me.TabPage3.Controls.Add(Me.del_heat)
        Me.TabPage3.Controls.Add(Me.edit_heat)
        Me.TabPage3.Controls.Add(Me.save_heat)
        Me.TabPage3.Controls.Add(Me.qty_de)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.type_de)
        Me.TabPage3.Controls.Add(Me.name_devi)
        Me.TabPage3.Controls.Add(Me.id_device)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 38)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(912, 765)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "จัดการข้อมูลอุปกรณ์ปฐมพยาบาล"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button5.Location = New System.Drawing.Point(590, 455)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 66)
        Me.Button5.TabIndex = 59
        Me.Button5.Text = "ล้าง ข้อมูล"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button18.Location = New System.Drawing.Point(705, 415)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(135, 117)
        Me.Button18.TabIndex = 57
        Me.Button18.Text = "แสดงข้อมูลการเบิกจ่ายอุปกรณ์"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button19.Location = New System.Drawing.Point(705, 247)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(135, 117)
        Me.Button19.TabIndex = 58
        Me.Button19.Text = "แสดงข้อมูลการรับเข้าอุปกรณ์"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'DGV_Devi
        '
        Me.DGV_Devi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_Devi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Devi.Location = New System.Drawing.Point(55, 572)
        Me.DGV_Devi.Name = "DGV_Devi"
        Me.DGV_Devi.Size = New System.Drawing.Size(815, 178)
        Me.DGV_Devi.TabIndex = 56
        '
        'del_heat
        '
        Me.del_heat.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.del_heat.Location = New System.Drawing.Point(399, 457)
        Me.del_heat.Name = "del_heat"
        Me.del_heat.Size = New System.Drawing.Size(147, 62)
        Me.del_heat.TabIndex = 54
        Me.del_heat.Text = "ลบข้อมูล"
        Me.del_heat.UseVisualStyleBackColor = True
        '
        'edit_heat
        '
        Me.edit_heat.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.edit_heat.Location = New System.Drawing.Point(206, 457)
        Me.edit_heat.Name = "edit_heat"
        Me.edit_heat.Size = New System.Drawing.Size(147, 62)
        Me.edit_heat.TabIndex = 53
        Me.edit_heat.Text = "แก้ไขข้อมูล"
        Me.edit_heat.UseVisualStyleBackColor = True
        '
        'save_heat
        '
        Me.save_heat.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.save_heat.Location = New System.Drawing.Point(11, 457)
        Me.save_heat.Name = "save_heat"
        Me.save_heat.Size = New System.Drawing.Size(147, 62)
        Me.save_heat.TabIndex = 52
        Me.save_heat.Text = "บันทึกข้อมูล"
        Me.save_heat.UseVisualStyleBackColor = True
        '
        'qty_de
        '
        Me.qty_de.Location = New System.Drawing.Point(472, 379)
        Me.qty_de.Name = "qty_de"
        Me.qty_de.Size = New System.Drawing.Size(161, 37)
        Me.qty_de.TabIndex = 50
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.Location = New System.Drawing.Point(406, 382)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 29)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "จำนวน :"
        '
        'type_de
        '
        Me.type_de.FormattingEnabled = True
        Me.type_de.Items.AddRange(New Object() {"เครื่องมือปฐมพยาบาล", "เครื่องมือตรวจ", "ยารักษา"})
        Me.type_de.Location = New System.Drawing.Point(157, 379)
        Me.type_de.Name = "type_de"
        Me.type_de.Size = New System.Drawing.Size(220, 37)
        Me.type_de.TabIndex = 48
        '
        'name_devi
        '
        Me.name_devi.Location = New System.Drawing.Point(157, 322)
        Me.name_devi.Name = "name_devi"
        Me.name_devi.Size = New System.Drawing.Size(476, 37)
        Me.name_devi.TabIndex = 47
        '
        'id_device
        '
        Me.id_device.Location = New System.Drawing.Point(157, 265)
        Me.id_device.Name = "id_device"
        Me.id_device.Size = New System.Drawing.Size(476, 37)
        Me.id_device.TabIndex = 45
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(77, 382)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 29)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "ประเภท :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.Location = New System.Drawing.Point(50, 540)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(208, 29)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "ตารางแสดงรายการข้อมูลอุปกรณ์ :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(39, 325)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 29)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "ชื่ออุปกรณ์ / ยา :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(24, 268)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(127, 29)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "รหัสประจำอุปกรณ์ :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnHeart)
        Me.GroupBox3.Controls.Add(Me.txtHsea)
        Me.GroupBox3.Controls.Add(Me.CbHeart)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Location = New System.Drawing.Point(1, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(908, 235)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        '
        'btnHeart
        '
        Me.btnHeart.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnHeart.Location = New System.Drawing.Point(358, 169)
        Me.btnHeart.Name = "btnHeart"
        Me.btnHeart.Size = New System.Drawing.Size(213, 42)
        Me.btnHeart.TabIndex = 3
        Me.btnHeart.Text = "ค้นหา"
        Me.btnHeart.UseVisualStyleBackColor = True
        '
        'txtHsea
        '
        Me.txtHsea.Location = New System.Drawing.Point(10, 110)
        Me.txtHsea.Name = "txtHsea"
        Me.txtHsea.Size = New System.Drawing.Size(892, 37)
        Me.txtHsea.TabIndex = 2
        '
        'CbHeart
        '
        Me.CbHeart.FormattingEnabled = True
        Me.CbHeart.Items.AddRange(New Object() {"รหัสประจำอุปกรณ์", "ชื่อ"})
        Me.CbHeart.Location = New System.Drawing.Point(358, 36)
        Me.CbHeart.Name = "CbHeart"
        Me.CbHeart.Size = New System.Drawing.Size(284, 37)
        Me.CbHeart.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(244, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 29)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "ค้นหาข้อมูลโดย :"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.DarkRed
        Me.Button7.Location = New System.Drawing.Point(29, 665)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(153, 138)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "กลับหน้าเมนูหลัก"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Bt_off
        '
        Me.Bt_off.Font = New System.Drawing.Font("Angsana New", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_off.ForeColor = System.Drawing.Color.Black
        Me.Bt_off.Location = New System.Drawing.Point(29, 267)
        Me.Bt_off.Name = "Bt_off"
        Me.Bt_off.Size = New System.Drawing.Size(153, 138)
        Me.Bt_off.TabIndex = 2
        Me.Bt_off.Text = "จัดการจ้ดข้อมูลอาสาสมัคร อสม."
        Me.Bt_off.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(216, 191)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'BasicForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1135, 839)
        Me.Controls.Add(Me.Bt_off)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "BasicForm"
        Me.Text = "การจัดการข้อมูลพื้นฐาน"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DGV_Devi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RBsex2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBsex1 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_lname As System.Windows.Forms.TextBox
    Friend WithEvents txt_fname As System.Windows.Forms.TextBox
    Friend WithEvents txt_idper As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSearch_per As System.Windows.Forms.Button
    Friend WithEvents txtSrt1 As System.Windows.Forms.TextBox
    Friend WithEvents Cbstr1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents stat1 As System.Windows.Forms.ComboBox
    Friend WithEvents tele_num As System.Windows.Forms.TextBox
    Friend WithEvents txtsw As System.Windows.Forms.TextBox
    Friend WithEvents txtHo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_old As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtcou As System.Windows.Forms.TextBox
    Friend WithEvents txtalley As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txtRo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dayp_born As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPost As System.Windows.Forms.TextBox
    Friend WithEvents txtprov As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents del_per As System.Windows.Forms.Button
    Friend WithEvents edit_per As System.Windows.Forms.Button
    Friend WithEvents save_per As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents del_res As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents edit_res As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents save_Res As System.Windows.Forms.Button
    Friend WithEvents Tele_Res As System.Windows.Forms.TextBox
    Friend WithEvents Res_cou As System.Windows.Forms.TextBox
    Friend WithEvents Res_alley As System.Windows.Forms.TextBox
    Friend WithEvents Res_Post As System.Windows.Forms.TextBox
    Friend WithEvents Res_dis As System.Windows.Forms.TextBox
    Friend WithEvents Res_sw As System.Windows.Forms.TextBox
    Friend WithEvents Res_Pro As System.Windows.Forms.TextBox
    Friend WithEvents Res_Road As System.Windows.Forms.TextBox
    Friend WithEvents Res_Num As System.Windows.Forms.TextBox
    Friend WithEvents txtNameRes As System.Windows.Forms.TextBox
    Friend WithEvents txtIdRes As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnsRes As System.Windows.Forms.Button
    Friend WithEvents txtResstr As System.Windows.Forms.TextBox
    Friend WithEvents CbRes As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnHeart As System.Windows.Forms.Button
    Friend WithEvents txtHsea As System.Windows.Forms.TextBox
    Friend WithEvents CbHeart As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DGV_Devi As System.Windows.Forms.DataGridView
    Friend WithEvents del_heat As System.Windows.Forms.Button
    Friend WithEvents edit_heat As System.Windows.Forms.Button
    Friend WithEvents save_heat As System.Windows.Forms.Button
    Friend WithEvents qty_de As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents type_de As System.Windows.Forms.ComboBox
    Friend WithEvents name_devi As System.Windows.Forms.TextBox
    Friend WithEvents id_device As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Bt_off As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
End Class
