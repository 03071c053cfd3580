<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeMenu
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_user = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.bt_basic = New System.Windows.Forms.Button()
        Me.bt_import = New System.Windows.Forms.Button()
        Me.bt_reshealt = New System.Windows.Forms.Button()
        Me.bt_healt = New System.Windows.Forms.Button()
        Me.bt_notify = New System.Windows.Forms.Button()
        Me.bt_rpper = New System.Windows.Forms.Button()
        Me.bt_rpres = New System.Windows.Forms.Button()
        Me.bt_rpoff = New System.Windows.Forms.Button()
        Me.bt_rpdv = New System.Windows.Forms.Button()
        Me.bt_rphper = New System.Windows.Forms.Button()
        Me.bt_rphres = New System.Windows.Forms.Button()
        Me.bt_logout = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "ผู้ใช้งาน :"
        '
        'lbl_user
        '
        Me.lbl_user.AutoSize = True
        Me.lbl_user.Location = New System.Drawing.Point(100, 20)
        Me.lbl_user.Name = "lbl_user"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_basic)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_import)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_reshealt)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_healt)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_notify)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_rpper)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_rpres)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_rpoff)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_rpdv)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_rphper)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_rphres)
        Me.FlowLayoutPanel1.Controls.Add(Me.bt_logout)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(20, 50)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(560, 520)
        '
        'bt_basic
        '
        Me.bt_basic.Name = "bt_basic"
        Me.bt_basic.Size = New System.Drawing.Size(260, 32)
        Me.bt_basic.Text = "การจัดการข้อมูลพื้นฐาน"
        Me.bt_basic.UseVisualStyleBackColor = True
        '
        'bt_import
        '
        Me.bt_import.Name = "bt_import"
        Me.bt_import.Size = New System.Drawing.Size(260, 32)
        Me.bt_import.Text = "การรับเข้าอุปกรณ์"
        Me.bt_import.UseVisualStyleBackColor = True
        '
        'bt_reshealt
        '
        Me.bt_reshealt.Name = "bt_reshealt"
        Me.bt_reshealt.Size = New System.Drawing.Size(260, 32)
        Me.bt_reshealt.Text = "การจัดการข้อมูลร้านอาหาร"
        Me.bt_reshealt.UseVisualStyleBackColor = True
        '
        'bt_healt
        '
        Me.bt_healt.Name = "bt_healt"
        Me.bt_healt.Size = New System.Drawing.Size(260, 32)
        Me.bt_healt.Text = "บันทึกข้อมูลสุขภาพบุคคล"
        Me.bt_healt.UseVisualStyleBackColor = True
        '
        'bt_notify
        '
        Me.bt_notify.Name = "bt_notify"
        Me.bt_notify.Size = New System.Drawing.Size(260, 32)
        Me.bt_notify.Text = "แจ้งเตือนสุขภาพบุคคล"
        Me.bt_notify.UseVisualStyleBackColor = True
        '
        'bt_rpper
        '
        Me.bt_rpper.Name = "bt_rpper"
        Me.bt_rpper.Size = New System.Drawing.Size(260, 32)
        Me.bt_rpper.Text = "รายงานข้อมูลบุคคล"
        Me.bt_rpper.UseVisualStyleBackColor = True
        '
        'bt_rpres
        '
        Me.bt_rpres.Name = "bt_rpres"
        Me.bt_rpres.Size = New System.Drawing.Size(260, 32)
        Me.bt_rpres.Text = "รายงานข้อมูลร้านอาหาร"
        Me.bt_rpres.UseVisualStyleBackColor = True
        '
        'bt_rpoff
        '
        Me.bt_rpoff.Name = "bt_rpoff"
        Me.bt_rpoff.Size = New System.Drawing.Size(260, 32)
        Me.bt_rpoff.Text = "รายงานข้อมูลอาสาสมัคร อสม."
        Me.bt_rpoff.UseVisualStyleBackColor = True
        '
        'bt_rpdv
        '
        Me.bt_rpdv.Name = "bt_rpdv"
        Me.bt_rpdv.Size = New System.Drawing.Size(260, 32)
        Me.bt_rpdv.Text = "รายงานข้อมูลอุปกรณ์"
        Me.bt_rpdv.UseVisualStyleBackColor = True
        '
        'bt_rphper
        '
        Me.bt_rphper.Name = "bt_rphper"
        Me.bt_rphper.Size = New System.Drawing.Size(260, 32)
        Me.bt_rphper.Text = "รายงานข้อมูลสุขภาพบุคคล"
        Me.bt_rphper.UseVisualStyleBackColor = True
        '
        'bt_rphres
        '
        Me.bt_rphres.Name = "bt_rphres"
        Me.bt_rphres.Size = New System.Drawing.Size(260, 32)
        Me.bt_rphres.Text = "รายงานข้อมูลสุขอนามัยร้านอาหาร"
        Me.bt_rphres.UseVisualStyleBackColor = True
        '
        'bt_logout
        '
        Me.bt_logout.Name = "bt_logout"
        Me.bt_logout.Size = New System.Drawing.Size(260, 32)
        Me.bt_logout.Text = "ออกจากระบบ"
        Me.bt_logout.UseVisualStyleBackColor = True
        '
        'HomeMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 590)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_user)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "HomeMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เมนูหลัก"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_user As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bt_basic As System.Windows.Forms.Button
    Friend WithEvents bt_import As System.Windows.Forms.Button
    Friend WithEvents bt_reshealt As System.Windows.Forms.Button
    Friend WithEvents bt_healt As System.Windows.Forms.Button
    Friend WithEvents bt_notify As System.Windows.Forms.Button
    Friend WithEvents bt_rpper As System.Windows.Forms.Button
    Friend WithEvents bt_rpres As System.Windows.Forms.Button
    Friend WithEvents bt_rpoff As System.Windows.Forms.Button
    Friend WithEvents bt_rpdv As System.Windows.Forms.Button
    Friend WithEvents bt_rphper As System.Windows.Forms.Button
    Friend WithEvents bt_rphres As System.Windows.Forms.Button
    Friend WithEvents bt_logout As System.Windows.Forms.Button
End Class
