<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class khaithac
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
        Me.Ccap = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tdonvi = New System.Windows.Forms.TextBox()
        Me.Bkhaithac = New System.Windows.Forms.Button()
        Me.Bthuchien = New System.Windows.Forms.Button()
        Me.Bthoat = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.thung = New System.Windows.Forms.Panel()
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gcong = New System.Windows.Forms.GroupBox()
        Me.Ttunam = New System.Windows.Forms.TextBox()
        Me.Tdenthang = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tdennam = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Ttuthang = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.mnam = New System.Windows.Forms.TextBox()
        Me.thung.SuspendLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.gcong.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ccap
        '
        Me.Ccap.FormattingEnabled = True
        Me.Ccap.Items.AddRange(New Object() {"Cấp tỉnh", "Cấp huyện", "Cấp tỉnh+huyện"})
        Me.Ccap.Location = New System.Drawing.Point(62, 176)
        Me.Ccap.Margin = New System.Windows.Forms.Padding(2)
        Me.Ccap.Name = "Ccap"
        Me.Ccap.Size = New System.Drawing.Size(145, 21)
        Me.Ccap.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 178)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Cấp"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 206)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Đơn vị"
        '
        'Tdonvi
        '
        Me.Tdonvi.Location = New System.Drawing.Point(63, 203)
        Me.Tdonvi.Margin = New System.Windows.Forms.Padding(2)
        Me.Tdonvi.Name = "Tdonvi"
        Me.Tdonvi.Size = New System.Drawing.Size(68, 20)
        Me.Tdonvi.TabIndex = 11
        '
        'Bkhaithac
        '
        Me.Bkhaithac.Location = New System.Drawing.Point(133, 200)
        Me.Bkhaithac.Margin = New System.Windows.Forms.Padding(2)
        Me.Bkhaithac.Name = "Bkhaithac"
        Me.Bkhaithac.Size = New System.Drawing.Size(50, 26)
        Me.Bkhaithac.TabIndex = 12
        Me.Bkhaithac.Text = "..."
        Me.Bkhaithac.UseVisualStyleBackColor = True
        '
        'Bthuchien
        '
        Me.Bthuchien.Location = New System.Drawing.Point(44, 226)
        Me.Bthuchien.Margin = New System.Windows.Forms.Padding(2)
        Me.Bthuchien.Name = "Bthuchien"
        Me.Bthuchien.Size = New System.Drawing.Size(120, 31)
        Me.Bthuchien.TabIndex = 13
        Me.Bthuchien.Text = "In theo mẫu chuẩn"
        Me.Bthuchien.UseVisualStyleBackColor = True
        '
        'Bthoat
        '
        Me.Bthoat.Location = New System.Drawing.Point(44, 338)
        Me.Bthoat.Margin = New System.Windows.Forms.Padding(2)
        Me.Bthoat.Name = "Bthoat"
        Me.Bthoat.Size = New System.Drawing.Size(120, 31)
        Me.Bthoat.TabIndex = 14
        Me.Bthoat.Text = "Thoát"
        Me.Bthoat.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Location = New System.Drawing.Point(253, 15)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(645, 354)
        Me.ReportViewer1.TabIndex = 15
        Me.ReportViewer1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(44, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 36)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Theo đơn vị phần I"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'thung
        '
        Me.thung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.thung.Controls.Add(Me.dluoi)
        Me.thung.Controls.Add(Me.Button1)
        Me.thung.Location = New System.Drawing.Point(244, 0)
        Me.thung.Name = "thung"
        Me.thung.Size = New System.Drawing.Size(656, 369)
        Me.thung.TabIndex = 20
        Me.thung.Visible = False
        '
        'dluoi
        '
        Me.dluoi.AllowUserToAddRows = False
        Me.dluoi.AllowUserToDeleteRows = False
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dluoi.Location = New System.Drawing.Point(12, 8)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.ReadOnly = True
        Me.dluoi.Size = New System.Drawing.Size(630, 295)
        Me.dluoi.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(498, 334)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 31)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Ra Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(44, 299)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 36)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Theo đơn vị phần II"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.gcong)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton14)
        Me.GroupBox1.Controls.Add(Me.RadioButton13)
        Me.GroupBox1.Controls.Add(Me.mnam)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(232, 161)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'gcong
        '
        Me.gcong.Controls.Add(Me.Ttunam)
        Me.gcong.Controls.Add(Me.Tdenthang)
        Me.gcong.Controls.Add(Me.Label3)
        Me.gcong.Controls.Add(Me.Label4)
        Me.gcong.Controls.Add(Me.Tdennam)
        Me.gcong.Controls.Add(Me.Label2)
        Me.gcong.Controls.Add(Me.Ttuthang)
        Me.gcong.Controls.Add(Me.Label1)
        Me.gcong.Location = New System.Drawing.Point(3, 20)
        Me.gcong.Margin = New System.Windows.Forms.Padding(2)
        Me.gcong.Name = "gcong"
        Me.gcong.Padding = New System.Windows.Forms.Padding(2)
        Me.gcong.Size = New System.Drawing.Size(220, 74)
        Me.gcong.TabIndex = 22
        Me.gcong.TabStop = False
        '
        'Ttunam
        '
        Me.Ttunam.Location = New System.Drawing.Point(154, 11)
        Me.Ttunam.Margin = New System.Windows.Forms.Padding(2)
        Me.Ttunam.Name = "Ttunam"
        Me.Ttunam.Size = New System.Drawing.Size(59, 20)
        Me.Ttunam.TabIndex = 3
        '
        'Tdenthang
        '
        Me.Tdenthang.Location = New System.Drawing.Point(67, 41)
        Me.Tdenthang.Margin = New System.Windows.Forms.Padding(2)
        Me.Tdenthang.Name = "Tdenthang"
        Me.Tdenthang.Size = New System.Drawing.Size(49, 20)
        Me.Tdenthang.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 44)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Đến tháng"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(123, 41)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Năm"
        '
        'Tdennam
        '
        Me.Tdennam.Location = New System.Drawing.Point(154, 40)
        Me.Tdennam.Margin = New System.Windows.Forms.Padding(2)
        Me.Tdennam.Name = "Tdennam"
        Me.Tdennam.Size = New System.Drawing.Size(59, 20)
        Me.Tdennam.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(123, 14)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Năm"
        '
        'Ttuthang
        '
        Me.Ttuthang.Location = New System.Drawing.Point(67, 14)
        Me.Ttuthang.Margin = New System.Windows.Forms.Padding(2)
        Me.Ttuthang.Name = "Ttuthang"
        Me.Ttuthang.Size = New System.Drawing.Size(49, 20)
        Me.Ttuthang.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Từ tháng"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(38, 131)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Năm"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(32, -2)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton1.TabIndex = 21
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Cộng dồn"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.Location = New System.Drawing.Point(102, 106)
        Me.RadioButton14.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(75, 17)
        Me.RadioButton14.TabIndex = 19
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "12 tháng"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(28, 106)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton13.TabIndex = 18
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "6 tháng"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'mnam
        '
        Me.mnam.Location = New System.Drawing.Point(75, 129)
        Me.mnam.Margin = New System.Windows.Forms.Padding(2)
        Me.mnam.Name = "mnam"
        Me.mnam.Size = New System.Drawing.Size(74, 20)
        Me.mnam.TabIndex = 17
        '
        'khaithac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 376)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.thung)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Bthoat)
        Me.Controls.Add(Me.Bthuchien)
        Me.Controls.Add(Me.Bkhaithac)
        Me.Controls.Add(Me.Tdonvi)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Ccap)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "khaithac"
        Me.Text = "Khai thác dữ liệu"
        Me.thung.ResumeLayout(False)
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gcong.ResumeLayout(False)
        Me.gcong.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ccap As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tdonvi As System.Windows.Forms.TextBox
    Friend WithEvents Bkhaithac As System.Windows.Forms.Button
    Friend WithEvents Bthuchien As System.Windows.Forms.Button
    Friend WithEvents Bthoat As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents thung As System.Windows.Forms.Panel
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gcong As System.Windows.Forms.GroupBox
    Friend WithEvents Ttunam As System.Windows.Forms.TextBox
    Friend WithEvents Tdenthang As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tdennam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ttuthang As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents mnam As System.Windows.Forms.TextBox
End Class
