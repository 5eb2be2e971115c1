<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nhandulieu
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
        Me.Ttep = New System.Windows.Forms.TextBox()
        Me.Bchon = New System.Windows.Forms.Button()
        Me.Bnhan = New System.Windows.Forms.Button()
        Me.Bthoat = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tệp dữ liệu cần nhận"
        '
        'Ttep
        '
        Me.Ttep.Location = New System.Drawing.Point(15, 40)
        Me.Ttep.Name = "Ttep"
        Me.Ttep.Size = New System.Drawing.Size(400, 20)
        Me.Ttep.TabIndex = 1
        '
        'Bchon
        '
        Me.Bchon.Location = New System.Drawing.Point(421, 38)
        Me.Bchon.Name = "Bchon"
        Me.Bchon.Size = New System.Drawing.Size(35, 23)
        Me.Bchon.TabIndex = 2
        Me.Bchon.Text = "..."
        Me.Bchon.UseVisualStyleBackColor = True
        '
        'Bnhan
        '
        Me.Bnhan.Location = New System.Drawing.Point(120, 80)
        Me.Bnhan.Name = "Bnhan"
        Me.Bnhan.Size = New System.Drawing.Size(90, 30)
        Me.Bnhan.TabIndex = 3
        Me.Bnhan.Text = "Nhận"
        Me.Bnhan.UseVisualStyleBackColor = True
        '
        'Bthoat
        '
        Me.Bthoat.Location = New System.Drawing.Point(250, 80)
        Me.Bthoat.Name = "Bthoat"
        Me.Bthoat.Size = New System.Drawing.Size(90, 30)
        Me.Bthoat.TabIndex = 4
        Me.Bthoat.Text = "Thoát"
        Me.Bthoat.UseVisualStyleBackColor = True
        '
        'nhandulieu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 125)
        Me.Controls.Add(Me.Bthoat)
        Me.Controls.Add(Me.Bnhan)
        Me.Controls.Add(Me.Bchon)
        Me.Controls.Add(Me.Ttep)
        Me.Controls.Add(Me.Label1)
        Me.Name = "nhandulieu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nhận dữ liệu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ttep As System.Windows.Forms.TextBox
    Friend WithEvents Bchon As System.Windows.Forms.Button
    Friend WithEvents Bnhan As System.Windows.Forms.Button
    Friend WithEvents Bthoat As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
