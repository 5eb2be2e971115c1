<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nhap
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
        Me.lfdonvi = New System.Windows.Forms.Label()
        Me.dv = New System.Windows.Forms.TextBox()
        Me.Ltendv = New System.Windows.Forms.Label()
        Me.Bxoa = New System.Windows.Forms.Button()
        Me.ExitNow = New System.Windows.Forms.Button()
        Me.Bghi = New System.Windows.Forms.Button()
        Me.Last = New System.Windows.Forms.Button()
        Me.Forward = New System.Windows.Forms.Button()
        Me.Previous = New System.Windows.Forms.Button()
        Me.first = New System.Windows.Forms.Button()
        Me.Bthem = New System.Windows.Forms.Button()
        Me.Bshowdata = New System.Windows.Forms.Button()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.thung = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ldv = New System.Windows.Forms.TextBox()
        Me.Lldv = New System.Windows.Forms.Label()
        Me.bthungt = New System.Windows.Forms.Button()
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.thung.SuspendLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lfdonvi
        '
        Me.lfdonvi.AutoSize = True
        Me.lfdonvi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfdonvi.Location = New System.Drawing.Point(26, 6)
        Me.lfdonvi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lfdonvi.Name = "lfdonvi"
        Me.lfdonvi.Size = New System.Drawing.Size(44, 13)
        Me.lfdonvi.TabIndex = 0
        Me.lfdonvi.Text = "Đơn vị"
        '
        'dv
        '
        Me.dv.Location = New System.Drawing.Point(69, 4)
        Me.dv.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.dv.Name = "dv"
        Me.dv.Size = New System.Drawing.Size(64, 20)
        Me.dv.TabIndex = 1
        '
        'Ltendv
        '
        Me.Ltendv.AutoSize = True
        Me.Ltendv.Location = New System.Drawing.Point(143, 6)
        Me.Ltendv.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Ltendv.Name = "Ltendv"
        Me.Ltendv.Size = New System.Drawing.Size(40, 13)
        Me.Ltendv.TabIndex = 22
        Me.Ltendv.Text = "Ltendv"
        '
        'Bxoa
        '
        Me.Bxoa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bxoa.Location = New System.Drawing.Point(488, 3)
        Me.Bxoa.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bxoa.Name = "Bxoa"
        Me.Bxoa.Size = New System.Drawing.Size(49, 19)
        Me.Bxoa.TabIndex = 525
        Me.Bxoa.Text = "Xóa"
        Me.Bxoa.UseVisualStyleBackColor = True
        '
        'ExitNow
        '
        Me.ExitNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitNow.Location = New System.Drawing.Point(652, 277)
        Me.ExitNow.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ExitNow.Name = "ExitNow"
        Me.ExitNow.Size = New System.Drawing.Size(92, 30)
        Me.ExitNow.TabIndex = 524
        Me.ExitNow.Text = "Thoát"
        Me.ExitNow.UseVisualStyleBackColor = True
        '
        'Bghi
        '
        Me.Bghi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bghi.Location = New System.Drawing.Point(435, 3)
        Me.Bghi.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bghi.Name = "Bghi"
        Me.Bghi.Size = New System.Drawing.Size(49, 19)
        Me.Bghi.TabIndex = 523
        Me.Bghi.Text = "Ghi"
        Me.Bghi.UseVisualStyleBackColor = True
        '
        'Last
        '
        Me.Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last.Location = New System.Drawing.Point(712, 3)
        Me.Last.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(33, 19)
        Me.Last.TabIndex = 522
        Me.Last.Text = ">|"
        Me.Last.UseVisualStyleBackColor = True
        '
        'Forward
        '
        Me.Forward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forward.Location = New System.Drawing.Point(673, 3)
        Me.Forward.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(33, 19)
        Me.Forward.TabIndex = 521
        Me.Forward.Text = ">"
        Me.Forward.UseVisualStyleBackColor = True
        '
        'Previous
        '
        Me.Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Previous.Location = New System.Drawing.Point(635, 3)
        Me.Previous.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Previous.Name = "Previous"
        Me.Previous.Size = New System.Drawing.Size(33, 19)
        Me.Previous.TabIndex = 520
        Me.Previous.Text = "<"
        Me.Previous.UseVisualStyleBackColor = True
        '
        'first
        '
        Me.first.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.first.Location = New System.Drawing.Point(596, 3)
        Me.first.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(33, 19)
        Me.first.TabIndex = 519
        Me.first.Text = "|<"
        Me.first.UseVisualStyleBackColor = True
        '
        'Bthem
        '
        Me.Bthem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bthem.Location = New System.Drawing.Point(383, 3)
        Me.Bthem.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bthem.Name = "Bthem"
        Me.Bthem.Size = New System.Drawing.Size(49, 19)
        Me.Bthem.TabIndex = 518
        Me.Bthem.Text = "Thêm"
        Me.Bthem.UseVisualStyleBackColor = True
        '
        'Bshowdata
        '
        Me.Bshowdata.Location = New System.Drawing.Point(652, 178)
        Me.Bshowdata.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bshowdata.Name = "Bshowdata"
        Me.Bshowdata.Size = New System.Drawing.Size(92, 30)
        Me.Bshowdata.TabIndex = 527
        Me.Bshowdata.Text = "Hiện danh sách"
        Me.Bshowdata.UseVisualStyleBackColor = True
        '
        'Tid
        '
        Me.Tid.Location = New System.Drawing.Point(663, 119)
        Me.Tid.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(68, 20)
        Me.Tid.TabIndex = 529
        Me.Tid.Visible = False
        '
        'thung
        '
        Me.thung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.thung.Controls.Add(Me.Button3)
        Me.thung.Controls.Add(Me.Button2)
        Me.thung.Controls.Add(Me.Button1)
        Me.thung.Controls.Add(Me.ldv)
        Me.thung.Controls.Add(Me.Lldv)
        Me.thung.Controls.Add(Me.bthungt)
        Me.thung.Controls.Add(Me.dluoi)
        Me.thung.Location = New System.Drawing.Point(4, 1)
        Me.thung.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.thung.Name = "thung"
        Me.thung.Size = New System.Drawing.Size(760, 441)
        Me.thung.TabIndex = 530
        Me.thung.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(385, 406)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 193
        Me.Button3.Text = "Xóa"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(520, 406)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 192
        Me.Button2.Text = "Ghi lại"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(268, 406)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Lọc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ldv
        '
        Me.ldv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ldv.Location = New System.Drawing.Point(181, 409)
        Me.ldv.Name = "ldv"
        Me.ldv.Size = New System.Drawing.Size(62, 20)
        Me.ldv.TabIndex = 3
        '
        'Lldv
        '
        Me.Lldv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lldv.AutoSize = True
        Me.Lldv.Location = New System.Drawing.Point(124, 409)
        Me.Lldv.Name = "Lldv"
        Me.Lldv.Size = New System.Drawing.Size(55, 13)
        Me.Lldv.TabIndex = 2
        Me.Lldv.Text = "Mã đơn vị"
        '
        'bthungt
        '
        Me.bthungt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthungt.Location = New System.Drawing.Point(644, 398)
        Me.bthungt.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.bthungt.Name = "bthungt"
        Me.bthungt.Size = New System.Drawing.Size(77, 31)
        Me.bthungt.TabIndex = 1
        Me.bthungt.Text = "Quay lại"
        Me.bthungt.UseVisualStyleBackColor = True
        '
        'dluoi
        '
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dluoi.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dluoi.EnableHeadersVisualStyles = False
        Me.dluoi.Location = New System.Drawing.Point(9, 9)
        Me.dluoi.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.RowTemplate.Height = 28
        Me.dluoi.Size = New System.Drawing.Size(742, 376)
        Me.dluoi.TabIndex = 0
        '
        '
        'nhap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(766, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.thung)
        Me.Controls.Add(Me.Tid)
        Me.Controls.Add(Me.Bshowdata)
        Me.Controls.Add(Me.Bxoa)
        Me.Controls.Add(Me.ExitNow)
        Me.Controls.Add(Me.Bghi)
        Me.Controls.Add(Me.Last)
        Me.Controls.Add(Me.Forward)
        Me.Controls.Add(Me.Previous)
        Me.Controls.Add(Me.first)
        Me.Controls.Add(Me.Bthem)
        Me.Controls.Add(Me.Ltendv)
        Me.Controls.Add(Me.dv)
        Me.Controls.Add(Me.lfdonvi)
        '
        'Label1..Label247, TextBox1..TextBox247: the fields D1..D247, fifty to a column
        '
        For i As Integer = 1 To _struongp1
            Dim nhan As New System.Windows.Forms.Label()
            nhan.AutoSize = True
            nhan.Location = New System.Drawing.Point(23 + ((i - 1) \ 50) * 125, 31 + ((i - 1) Mod 50) * 20)
            nhan.Name = "Label" & i.ToString
            nhan.Text = "D" & i.ToString
            Dim o As New System.Windows.Forms.TextBox()
            o.Location = New System.Drawing.Point(65 + ((i - 1) \ 50) * 125, 29 + ((i - 1) Mod 50) * 20)
            o.Name = "TextBox" & i.ToString
            o.Size = New System.Drawing.Size(55, 20)
            o.TabIndex = 1 + i
            Me.Controls.Add(nhan)
            Me.Controls.Add(o)
        Next
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "nhap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "nhap"
        Me.thung.ResumeLayout(False)
        Me.thung.PerformLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lfdonvi As System.Windows.Forms.Label
    Friend WithEvents dv As System.Windows.Forms.TextBox
    Friend WithEvents Ltendv As System.Windows.Forms.Label
    Friend WithEvents Bxoa As System.Windows.Forms.Button
    Friend WithEvents ExitNow As System.Windows.Forms.Button
    Friend WithEvents Bghi As System.Windows.Forms.Button
    Friend WithEvents Last As System.Windows.Forms.Button
    Friend WithEvents Forward As System.Windows.Forms.Button
    Friend WithEvents Previous As System.Windows.Forms.Button
    Friend WithEvents first As System.Windows.Forms.Button
    Friend WithEvents Bthem As System.Windows.Forms.Button
    Friend WithEvents Bshowdata As System.Windows.Forms.Button
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents thung As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ldv As System.Windows.Forms.TextBox
    Friend WithEvents Lldv As System.Windows.Forms.Label
    Friend WithEvents bthungt As System.Windows.Forms.Button
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView
End Class
