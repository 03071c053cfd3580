<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HealtForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_no = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtime_h = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lb_idper = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbf_name = New System.Windows.Forms.Label()
        Me.lbl_name = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_weight = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_height = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cb_blood = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.num_sys = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.num_dia = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.num_sugar = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_disease = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_reaction = New System.Windows.Forms.TextBox()
        Me.bt_save = New System.Windows.Forms.Button()
        Me.btclean = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.num_sys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_dia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sugar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "เลขที่ประวัติสุขภาพ :"
        '
        'lbl_no
        '
        Me.lbl_no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_no.Location = New System.Drawing.Point(200, 17)
        Me.lbl_no.Name = "lbl_no"
        Me.lbl_no.Size = New System.Drawing.Size(120, 34)
        Me.lbl_no.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(360, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "วันที่ตรวจ :"
        '
        'dtime_h
        '
        Me.dtime_h.Location = New System.Drawing.Point(460, 17)
        Me.dtime_h.Name = "dtime_h"
        Me.dtime_h.Size = New System.Drawing.Size(250, 37)
        Me.dtime_h.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lb_idper)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lbf_name)
        Me.GroupBox1.Controls.Add(Me.lbl_name)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 120)
        Me.GroupBox1.Text = "ข้อมูลบุคคล"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "เลขประจำตัว :"
        '
        'lb_idper
        '
        Me.lb_idper.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_idper.Location = New System.Drawing.Point(130, 32)
        Me.lb_idper.Name = "lb_idper"
        Me.lb_idper.Size = New System.Drawing.Size(200, 34)
        Me.lb_idper.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(330, 42)
        Me.Button1.Text = "เลือกข้อมูลบุคคล"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "ชื่อ - นามสกุล :"
        '
        'lbf_name
        '
        Me.lbf_name.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbf_name.Location = New System.Drawing.Point(130, 75)
        Me.lbf_name.Name = "lbf_name"
        Me.lbf_name.Size = New System.Drawing.Size(200, 34)
        Me.lbf_name.Text = ""
        '
        'lbl_name
        '
        Me.lbl_name.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_name.Location = New System.Drawing.Point(350, 75)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(200, 34)
        Me.lbl_name.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 203)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "น้ำหนัก :"
        '
        'txt_weight
        '
        Me.txt_weight.Location = New System.Drawing.Point(139, 200)
        Me.txt_weight.Name = "txt_weight"
        Me.txt_weight.Size = New System.Drawing.Size(90, 37)
        Me.txt_weight.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(249, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "ส่วนสูง :"
        '
        'txt_height
        '
        Me.txt_height.Location = New System.Drawing.Point(368, 200)
        Me.txt_height.Name = "txt_height"
        Me.txt_height.Size = New System.Drawing.Size(90, 37)
        Me.txt_height.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(478, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "กรุ๊ปเลือด :"
        '
        'cb_blood
        '
        Me.cb_blood.FormattingEnabled = True
        Me.cb_blood.Items.AddRange(New Object() {"A", "B", "AB", "O"})
        Me.cb_blood.Location = New System.Drawing.Point(630, 200)
        Me.cb_blood.Name = "cb_blood"
        Me.cb_blood.Size = New System.Drawing.Size(80, 37)
        Me.cb_blood.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 253)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "ความดัน SYS :"
        '
        'num_sys
        '
        Me.num_sys.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_sys.Location = New System.Drawing.Point(183, 250)
        Me.num_sys.Name = "num_sys"
        Me.num_sys.Size = New System.Drawing.Size(90, 37)
        Me.num_sys.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(293, 253)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "ความดัน DIA :"
        '
        'num_dia
        '
        Me.num_dia.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_dia.Location = New System.Drawing.Point(456, 250)
        Me.num_dia.Name = "num_dia"
        Me.num_dia.Size = New System.Drawing.Size(90, 37)
        Me.num_dia.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 303)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "ปริมาณน้ำตาลในเลือด / mg. :"
        '
        'num_sugar
        '
        Me.num_sugar.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_sugar.Location = New System.Drawing.Point(337, 300)
        Me.num_sugar.Name = "num_sugar"
        Me.num_sugar.Size = New System.Drawing.Size(90, 37)
        Me.num_sugar.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "โรคประจำตัว :"
        '
        'txt_disease
        '
        Me.txt_disease.Location = New System.Drawing.Point(183, 350)
        Me.txt_disease.Name = "txt_disease"
        Me.txt_disease.Size = New System.Drawing.Size(400, 37)
        Me.txt_disease.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 403)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "ประวัติการแพ้ยา / อาหาร :"
        '
        'txt_reaction
        '
        Me.txt_reaction.Location = New System.Drawing.Point(315, 400)
        Me.txt_reaction.Name = "txt_reaction"
        Me.txt_reaction.Size = New System.Drawing.Size(400, 37)
        Me.txt_reaction.TabIndex = 26
        '
        'bt_save
        '
        Me.bt_save.Location = New System.Drawing.Point(20, 460)
        Me.bt_save.Name = "bt_save"
        Me.bt_save.Size = New System.Drawing.Size(200, 50)
        Me.bt_save.Text = "บันทึกข้อมูล"
        Me.bt_save.UseVisualStyleBackColor = True
        Me.bt_save.TabIndex = 27
        '
        'btclean
        '
        Me.btclean.Location = New System.Drawing.Point(240, 460)
        Me.btclean.Name = "btclean"
        Me.btclean.Size = New System.Drawing.Size(200, 50)
        Me.btclean.Text = "ล้างข้อมูล"
        Me.btclean.UseVisualStyleBackColor = True
        Me.btclean.TabIndex = 28
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(460, 460)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(200, 50)
        Me.Button7.Text = "กลับหน้าเมนูหลัก"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.TabIndex = 29
        '
        'HealtForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 530)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_no)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtime_h)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_weight)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_height)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cb_blood)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.num_sys)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.num_dia)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.num_sugar)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_disease)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_reaction)
        Me.Controls.Add(Me.bt_save)
        Me.Controls.Add(Me.btclean)
        Me.Controls.Add(Me.Button7)
        Me.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Name = "HealtForm"
        Me.Text = "บันทึกข้อมูลสุขภาพบุคคล"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.num_sys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_dia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_sugar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_no As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtime_h As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_idper As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbf_name As System.Windows.Forms.Label
    Friend WithEvents lbl_name As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_weight As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_height As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cb_blood As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents num_sys As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents num_dia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents num_sugar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_disease As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_reaction As System.Windows.Forms.TextBox
    Friend WithEvents bt_save As System.Windows.Forms.Button
    Friend WithEvents btclean As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
