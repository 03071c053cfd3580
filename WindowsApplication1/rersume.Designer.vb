<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rersume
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
        Me.lbl_idper = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_fname = New System.Windows.Forms.Label()
        Me.lbl_lname = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "เลขประจำตัว :"
        '
        'lbl_idper
        '
        Me.lbl_idper.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_idper.Location = New System.Drawing.Point(140, 17)
        Me.lbl_idper.Name = "lbl_idper"
        Me.lbl_idper.Size = New System.Drawing.Size(200, 34)
        Me.lbl_idper.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(360, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ชื่อ - นามสกุล :"
        '
        'lbl_fname
        '
        Me.lbl_fname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_fname.Location = New System.Drawing.Point(480, 17)
        Me.lbl_fname.Name = "lbl_fname"
        Me.lbl_fname.Size = New System.Drawing.Size(200, 34)
        Me.lbl_fname.Text = ""
        '
        'lbl_lname
        '
        Me.lbl_lname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_lname.Location = New System.Drawing.Point(700, 17)
        Me.lbl_lname.Name = "lbl_lname"
        Me.lbl_lname.Size = New System.Drawing.Size(200, 34)
        Me.lbl_lname.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(12, 70)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1017, 278)
        Me.DataGridView1.TabIndex = 5
        '
        'rersume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1041, 360)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_idper)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_fname)
        Me.Controls.Add(Me.lbl_lname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Angsana New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Name = "rersume"
        Me.Text = "ประวัติสุขภาพบุคคล"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_idper As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_fname As System.Windows.Forms.Label
    Friend WithEvents lbl_lname As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
