<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResHealt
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
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Time_Res = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_nres = New System.Windows.Forms.Label()
        Me.lbl_idR = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.bts_res = New System.Windows.Forms.Button()
        Me.txts_res = New System.Windows.Forms.TextBox()
        Me.cbs_res = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_no = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_per = New System.Windows.Forms.TextBox()
        Me.lv_resH = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.bt_list = New System.Windows.Forms.Button()
        Me.btclean = New System.Windows.Forms.Button()
        Me.bt_del_list = New System.Windows.Forms.Button()
        Me.bt_save = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtime_hres = New System.Windows.Forms.DateTimePicker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cb_type = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.DarkRed
        Me.Button7.Location = New System.Drawing.Point(29, 665)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(153, 138)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "กลับหน้าเมนูหลัก"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Time_Res
        '
        Me.Time_Res.AutoSize = True
        Me.Time_Res.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Res.Location = New System.Drawing.Point(666, 42)
        Me.Time_Res.Name = "Time_Res"
        Me.Time_Res.Size = New System.Drawing.Size(75, 29)
        Me.Time_Res.TabIndex = 52
        Me.Time_Res.Text = "วันที่ - เวลา"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Time_Res)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lbl_nres)
        Me.GroupBox1.Controls.Add(Me.lbl_idR)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.bts_res)
        Me.GroupBox1.Controls.Add(Me.txts_res)
        Me.GroupBox1.Controls.Add(Me.cbs_res)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(222, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(908, 377)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(18, 282)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(175, 29)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "ชื่อผู้ประกอบการร้านอาหาร :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(96, 336)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(97, 29)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "ชื่อร้านอาหาร :"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(484, 282)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(284, 29)
        Me.Label13.TabIndex = 48
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(199, 282)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(263, 29)
        Me.Label11.TabIndex = 48
        '
        'lbl_nres
        '
        Me.lbl_nres.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_nres.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nres.Location = New System.Drawing.Point(199, 335)
        Me.lbl_nres.Name = "lbl_nres"
        Me.lbl_nres.Size = New System.Drawing.Size(569, 29)
        Me.lbl_nres.TabIndex = 48
        '
        'lbl_idR
        '
        Me.lbl_idR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_idR.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_idR.Location = New System.Drawing.Point(199, 226)
        Me.lbl_idR.Name = "lbl_idR"
        Me.lbl_idR.Size = New System.Drawing.Size(569, 29)
        Me.lbl_idR.TabIndex = 48
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(53, 226)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 29)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "เลขประจำร้านอาหาร :"
        '
        'bts_res
        '
        Me.bts_res.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bts_res.Location = New System.Drawing.Point(370, 157)
        Me.bts_res.Name = "bts_res"
        Me.bts_res.Size = New System.Drawing.Size(213, 42)
        Me.bts_res.TabIndex = 3
        Me.bts_res.Text = "ค้นหา"
        Me.bts_res.UseVisualStyleBackColor = True
        '
        'txts_res
        '
        Me.txts_res.Location = New System.Drawing.Point(10, 107)
        Me.txts_res.Multiline = True
        Me.txts_res.Name = "txts_res"
        Me.txts_res.Size = New System.Drawing.Size(891, 37)
        Me.txts_res.TabIndex = 2
        '
        'cbs_res
        '
        Me.cbs_res.FormattingEnabled = True
        Me.cbs_res.Items.AddRange(New Object() {"ชื่อร้านอาหาร", "เลขประจำร้านอาหาร"})
        Me.cbs_res.Location = New System.Drawing.Point(358, 48)
        Me.cbs_res.Name = "cbs_res"
        Me.cbs_res.Size = New System.Drawing.Size(284, 21)
        Me.cbs_res.Sorted = True
        Me.cbs_res.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(244, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ค้นหาข้อมูลโดย :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(327, 404)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(151, 29)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "เลขที่การบันทึกรายการ :"
        '
        'lbl_no
        '
        Me.lbl_no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_no.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_no.Location = New System.Drawing.Point(480, 403)
        Me.lbl_no.Name = "lbl_no"
        Me.lbl_no.Size = New System.Drawing.Size(160, 29)
        Me.lbl_no.TabIndex = 48
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(338, 457)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 29)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "ประเภทสารปนเปื่อน :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(589, 527)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 29)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "mg. : kg."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(343, 527)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 29)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "ปริมาณสารปนเปื่อน :"
        '
        'txt_per
        '
        Me.txt_per.Location = New System.Drawing.Point(482, 519)
        Me.txt_per.Multiline = True
        Me.txt_per.Name = "txt_per"
        Me.txt_per.Size = New System.Drawing.Size(101, 37)
        Me.txt_per.TabIndex = 51
        '
        'lv_resH
        '
        Me.lv_resH.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lv_resH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lv_resH.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lv_resH.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lv_resH.FullRowSelect = True
        Me.lv_resH.GridLines = True
        Me.lv_resH.HideSelection = False
        Me.lv_resH.Location = New System.Drawing.Point(232, 640)
        Me.lv_resH.Name = "lv_resH"
        Me.lv_resH.Size = New System.Drawing.Size(565, 181)
        Me.lv_resH.TabIndex = 53
        Me.lv_resH.TileSize = New System.Drawing.Size(168, 30)
        Me.lv_resH.UseCompatibleStateImageBehavior = False
        Me.lv_resH.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "เลขที่รายการ"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ประเภทสารปนเปื้อน"
        Me.ColumnHeader2.Width = 300
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ปริมาณสารปนเปื้อน"
        Me.ColumnHeader3.Width = 150
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(227, 608)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(153, 29)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "รายการที่ต้องการบันทึก :"
        '
        'bt_list
        '
        Me.bt_list.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_list.Location = New System.Drawing.Point(482, 596)
        Me.bt_list.Name = "bt_list"
        Me.bt_list.Size = New System.Drawing.Size(105, 37)
        Me.bt_list.TabIndex = 55
        Me.bt_list.Text = "เพิ่มรายการ"
        Me.bt_list.UseVisualStyleBackColor = True
        '
        'btclean
        '
        Me.btclean.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btclean.Location = New System.Drawing.Point(893, 751)
        Me.btclean.Name = "btclean"
        Me.btclean.Size = New System.Drawing.Size(147, 70)
        Me.btclean.TabIndex = 60
        Me.btclean.Text = "ล้างข้อมูล"
        Me.btclean.UseVisualStyleBackColor = True
        '
        'bt_del_list
        '
        Me.bt_del_list.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_del_list.Location = New System.Drawing.Point(688, 595)
        Me.bt_del_list.Name = "bt_del_list"
        Me.bt_del_list.Size = New System.Drawing.Size(109, 38)
        Me.bt_del_list.TabIndex = 59
        Me.bt_del_list.Text = "ลบรายการ"
        Me.bt_del_list.UseVisualStyleBackColor = True
        '
        'bt_save
        '
        Me.bt_save.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_save.Location = New System.Drawing.Point(893, 665)
        Me.bt_save.Name = "bt_save"
        Me.bt_save.Size = New System.Drawing.Size(147, 69)
        Me.bt_save.TabIndex = 58
        Me.bt_save.Text = "บันทึกข้อมูล"
        Me.bt_save.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(29, 463)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(153, 138)
        Me.Button21.TabIndex = 62
        Me.Button21.Text = "แสดงประวัติข้อมูลสุขอนามัย"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Location = New System.Drawing.Point(29, 257)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(153, 138)
        Me.Button20.TabIndex = 61
        Me.Button20.Text = "แสดงข้อมูลร้านอาหาร"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(693, 527)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 29)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "วันที่ออกตรวจ :"
        '
        'dtime_hres
        '
        Me.dtime_hres.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtime_hres.Location = New System.Drawing.Point(818, 530)
        Me.dtime_hres.Name = "dtime_hres"
        Me.dtime_hres.Size = New System.Drawing.Size(200, 20)
        Me.dtime_hres.TabIndex = 63
        '
        'cb_type
        '
        Me.cb_type.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cb_type.DropDownHeight = 103
        Me.cb_type.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_type.FormattingEnabled = True
        Me.cb_type.IntegralHeight = False
        Me.cb_type.Items.AddRange(New Object() {"สารเร่งเนื้อแดงในเนื้อสุกร", "สารกันราหรือกรดซาลิซิลิค", "สารฟอกขาว", "สารบอแรกซ์", "สารฟอร์มาลิน", "ยาฆ่าแมลง"})
        Me.cb_type.Location = New System.Drawing.Point(482, 454)
        Me.cb_type.Name = "cb_type"
        Me.cb_type.Size = New System.Drawing.Size(291, 37)
        Me.cb_type.TabIndex = 64
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(216, 191)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(705, 404)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 29)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "ผู้ออกตรวจ :"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(786, 401)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(204, 37)
        Me.ComboBox1.TabIndex = 65
        '
        'ResHealt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1134, 861)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cb_type)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.dtime_hres)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.lbl_no)
        Me.Controls.Add(Me.btclean)
        Me.Controls.Add(Me.bt_del_list)
        Me.Controls.Add(Me.bt_save)
        Me.Controls.Add(Me.bt_list)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lv_resH)
        Me.Controls.Add(Me.txt_per)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Name = "ResHealt"
        Me.Text = "การจัดการข้อมูลร้านอาหาร"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Time_Res As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents bts_res As System.Windows.Forms.Button
    Friend WithEvents txts_res As System.Windows.Forms.TextBox
    Friend WithEvents cbs_res As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_per As System.Windows.Forms.TextBox
    Friend WithEvents lv_resH As System.Windows.Forms.ListView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents bt_list As System.Windows.Forms.Button
    Friend WithEvents btclean As System.Windows.Forms.Button
    Friend WithEvents bt_del_list As System.Windows.Forms.Button
    Friend WithEvents bt_save As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtime_hres As System.Windows.Forms.DateTimePicker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_no As System.Windows.Forms.Label
    Friend WithEvents lbl_nres As System.Windows.Forms.Label
    Friend WithEvents lbl_idR As System.Windows.Forms.Label
    Protected Friend WithEvents cb_type As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
