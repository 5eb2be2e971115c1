<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class baocao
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
        Me.btonghop = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tngaybc = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btonghop
        '
        Me.btonghop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btonghop.Location = New System.Drawing.Point(50, 356)
        Me.btonghop.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btonghop.Name = "btonghop"
        Me.btonghop.Size = New System.Drawing.Size(73, 34)
        Me.btonghop.TabIndex = 0
        Me.btonghop.Text = "Tổng hợp"
        Me.btonghop.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Location = New System.Drawing.Point(9, 8)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(721, 330)
        Me.ReportViewer1.TabIndex = 1
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(555, 355)
        Me.bthoat.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(83, 35)
        Me.bthoat.TabIndex = 2
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(211, 367)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Ngày báo cáo"
        '
        'tngaybc
        '
        Me.tngaybc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tngaybc.Location = New System.Drawing.Point(298, 364)
        Me.tngaybc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tngaybc.Name = "tngaybc"
        Me.tngaybc.Size = New System.Drawing.Size(219, 20)
        Me.tngaybc.TabIndex = 5
        '
        'baocao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 399)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tngaybc)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btonghop)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "baocao"
        Me.Text = "baocao"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btonghop As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bthoat As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tngaybc As System.Windows.Forms.TextBox
End Class
