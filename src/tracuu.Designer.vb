<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tracuu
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
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.Bchon = New System.Windows.Forms.Button()
        Me.Bthoat = New System.Windows.Forms.Button()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dluoi
        '
        Me.dluoi.AllowUserToAddRows = False
        Me.dluoi.AllowUserToDeleteRows = False
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dluoi.Location = New System.Drawing.Point(9, 9)
        Me.dluoi.MultiSelect = False
        Me.dluoi.Name = "dluoi"
        Me.dluoi.ReadOnly = True
        Me.dluoi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dluoi.Size = New System.Drawing.Size(466, 300)
        Me.dluoi.TabIndex = 0
        '
        'Bchon
        '
        Me.Bchon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bchon.Location = New System.Drawing.Point(290, 318)
        Me.Bchon.Name = "Bchon"
        Me.Bchon.Size = New System.Drawing.Size(85, 30)
        Me.Bchon.TabIndex = 1
        Me.Bchon.Text = "Chọn"
        Me.Bchon.UseVisualStyleBackColor = True
        '
        'Bthoat
        '
        Me.Bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bthoat.Location = New System.Drawing.Point(390, 318)
        Me.Bthoat.Name = "Bthoat"
        Me.Bthoat.Size = New System.Drawing.Size(85, 30)
        Me.Bthoat.TabIndex = 2
        Me.Bthoat.Text = "Thoát"
        Me.Bthoat.UseVisualStyleBackColor = True
        '
        'tracuu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 357)
        Me.Controls.Add(Me.Bthoat)
        Me.Controls.Add(Me.Bchon)
        Me.Controls.Add(Me.dluoi)
        Me.Name = "tracuu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "tracuu"
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView
    Friend WithEvents Bchon As System.Windows.Forms.Button
    Friend WithEvents Bthoat As System.Windows.Forms.Button
End Class
