<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TabSetMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControlA = New System.Windows.Forms.TabControl()
        Me.TabPageA1 = New System.Windows.Forms.TabPage()
        Me.TabPageA2 = New System.Windows.Forms.TabPage()
        Me.TabPageA3 = New System.Windows.Forms.TabPage()
        Me.TabPageA4 = New System.Windows.Forms.TabPage()
        Me.TabPageA5 = New System.Windows.Forms.TabPage()
        Me.TabPageA6 = New System.Windows.Forms.TabPage()
        Me.TabPageA7 = New System.Windows.Forms.TabPage()
        Me.TabPageA8 = New System.Windows.Forms.TabPage()
        Me.TabPageA9 = New System.Windows.Forms.TabPage()
        Me.TabPageA10 = New System.Windows.Forms.TabPage()
        Me.TabControlB = New System.Windows.Forms.TabControl()
        Me.TabPageB1 = New System.Windows.Forms.TabPage()
        Me.TabPageB2 = New System.Windows.Forms.TabPage()
        Me.TabPageB3 = New System.Windows.Forms.TabPage()
        Me.TabPageB4 = New System.Windows.Forms.TabPage()
        Me.TabPageB5 = New System.Windows.Forms.TabPage()
        Me.TabPageB6 = New System.Windows.Forms.TabPage()
        Me.TabPageB7 = New System.Windows.Forms.TabPage()
        Me.TabPageB8 = New System.Windows.Forms.TabPage()
        Me.TabPageB9 = New System.Windows.Forms.TabPage()
        Me.TabPageB10 = New System.Windows.Forms.TabPage()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControlA.SuspendLayout()
        Me.TabControlB.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabSetMenu, Me.LicenseMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(624, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'TabSetMenu
        '
        Me.TabSetMenu.Name = "TabSetMenu"
        Me.TabSetMenu.Size = New System.Drawing.Size(68, 20)
        Me.TabSetMenu.Text = "タブ設定"
        '
        'LicenseMenu
        '
        Me.LicenseMenu.Name = "LicenseMenu"
        Me.LicenseMenu.Size = New System.Drawing.Size(68, 20)
        Me.LicenseMenu.Text = "ライセンス"
        '
        'TabControlA
        Me.TabControlA.Controls.Add(Me.TabPageA1)
        Me.TabControlA.Controls.Add(Me.TabPageA2)
        Me.TabControlA.Controls.Add(Me.TabPageA3)
        Me.TabControlA.Controls.Add(Me.TabPageA4)
        Me.TabControlA.Controls.Add(Me.TabPageA5)
        Me.TabControlA.Controls.Add(Me.TabPageA6)
        Me.TabControlA.Controls.Add(Me.TabPageA7)
        Me.TabControlA.Controls.Add(Me.TabPageA8)
        Me.TabControlA.Controls.Add(Me.TabPageA9)
        Me.TabControlA.Controls.Add(Me.TabPageA10)
        Me.TabControlA.Location = New System.Drawing.Point(12, 36)
        Me.TabControlA.Name = "TabControlA"
        Me.TabControlA.SelectedIndex = 0
        Me.TabControlA.Size = New System.Drawing.Size(600, 188)
        Me.TabControlA.TabIndex = 1
        '
        'TabPageA1
        '
        Me.TabPageA1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA1.Name = "TabPageA1"
        Me.TabPageA1.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA1.TabIndex = 0
        Me.TabPageA1.UseVisualStyleBackColor = True
        '
        'TabPageA2
        '
        Me.TabPageA2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA2.Name = "TabPageA2"
        Me.TabPageA2.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA2.TabIndex = 1
        Me.TabPageA2.UseVisualStyleBackColor = True
        '
        'TabPageA3
        '
        Me.TabPageA3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA3.Name = "TabPageA3"
        Me.TabPageA3.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA3.TabIndex = 2
        Me.TabPageA3.UseVisualStyleBackColor = True
        '
        'TabPageA4
        '
        Me.TabPageA4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA4.Name = "TabPageA4"
        Me.TabPageA4.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA4.TabIndex = 3
        Me.TabPageA4.UseVisualStyleBackColor = True
        '
        'TabPageA5
        '
        Me.TabPageA5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA5.Name = "TabPageA5"
        Me.TabPageA5.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA5.TabIndex = 4
        Me.TabPageA5.UseVisualStyleBackColor = True
        '
        'TabPageA6
        '
        Me.TabPageA6.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA6.Name = "TabPageA6"
        Me.TabPageA6.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA6.TabIndex = 5
        Me.TabPageA6.UseVisualStyleBackColor = True
        '
        'TabPageA7
        '
        Me.TabPageA7.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA7.Name = "TabPageA7"
        Me.TabPageA7.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA7.TabIndex = 6
        Me.TabPageA7.UseVisualStyleBackColor = True
        '
        'TabPageA8
        '
        Me.TabPageA8.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA8.Name = "TabPageA8"
        Me.TabPageA8.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA8.TabIndex = 7
        Me.TabPageA8.UseVisualStyleBackColor = True
        '
        'TabPageA9
        '
        Me.TabPageA9.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA9.Name = "TabPageA9"
        Me.TabPageA9.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA9.TabIndex = 8
        Me.TabPageA9.UseVisualStyleBackColor = True
        '
        'TabPageA10
        '
        Me.TabPageA10.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA10.Name = "TabPageA10"
        Me.TabPageA10.Size = New System.Drawing.Size(592, 162)
        Me.TabPageA10.TabIndex = 9
        Me.TabPageA10.UseVisualStyleBackColor = True
        '
        'TabControlB
        Me.TabControlB.Controls.Add(Me.TabPageB1)
        Me.TabControlB.Controls.Add(Me.TabPageB2)
        Me.TabControlB.Controls.Add(Me.TabPageB3)
        Me.TabControlB.Controls.Add(Me.TabPageB4)
        Me.TabControlB.Controls.Add(Me.TabPageB5)
        Me.TabControlB.Controls.Add(Me.TabPageB6)
        Me.TabControlB.Controls.Add(Me.TabPageB7)
        Me.TabControlB.Controls.Add(Me.TabPageB8)
        Me.TabControlB.Controls.Add(Me.TabPageB9)
        Me.TabControlB.Controls.Add(Me.TabPageB10)
        Me.TabControlB.Location = New System.Drawing.Point(12, 236)
        Me.TabControlB.Name = "TabControlB"
        Me.TabControlB.SelectedIndex = 0
        Me.TabControlB.Size = New System.Drawing.Size(600, 188)
        Me.TabControlB.TabIndex = 2
        '
        'TabPageB1
        '
        Me.TabPageB1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB1.Name = "TabPageB1"
        Me.TabPageB1.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB1.TabIndex = 0
        Me.TabPageB1.UseVisualStyleBackColor = True
        '
        'TabPageB2
        '
        Me.TabPageB2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB2.Name = "TabPageB2"
        Me.TabPageB2.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB2.TabIndex = 1
        Me.TabPageB2.UseVisualStyleBackColor = True
        '
        'TabPageB3
        '
        Me.TabPageB3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB3.Name = "TabPageB3"
        Me.TabPageB3.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB3.TabIndex = 2
        Me.TabPageB3.UseVisualStyleBackColor = True
        '
        'TabPageB4
        '
        Me.TabPageB4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB4.Name = "TabPageB4"
        Me.TabPageB4.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB4.TabIndex = 3
        Me.TabPageB4.UseVisualStyleBackColor = True
        '
        'TabPageB5
        '
        Me.TabPageB5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB5.Name = "TabPageB5"
        Me.TabPageB5.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB5.TabIndex = 4
        Me.TabPageB5.UseVisualStyleBackColor = True
        '
        'TabPageB6
        '
        Me.TabPageB6.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB6.Name = "TabPageB6"
        Me.TabPageB6.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB6.TabIndex = 5
        Me.TabPageB6.UseVisualStyleBackColor = True
        '
        'TabPageB7
        '
        Me.TabPageB7.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB7.Name = "TabPageB7"
        Me.TabPageB7.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB7.TabIndex = 6
        Me.TabPageB7.UseVisualStyleBackColor = True
        '
        'TabPageB8
        '
        Me.TabPageB8.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB8.Name = "TabPageB8"
        Me.TabPageB8.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB8.TabIndex = 7
        Me.TabPageB8.UseVisualStyleBackColor = True
        '
        'TabPageB9
        '
        Me.TabPageB9.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB9.Name = "TabPageB9"
        Me.TabPageB9.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB9.TabIndex = 8
        Me.TabPageB9.UseVisualStyleBackColor = True
        '
        'TabPageB10
        '
        Me.TabPageB10.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB10.Name = "TabPageB10"
        Me.TabPageB10.Size = New System.Drawing.Size(592, 162)
        Me.TabPageB10.TabIndex = 9
        Me.TabPageB10.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 436)
        Me.Controls.Add(Me.TabControlB)
        Me.Controls.Add(Me.TabControlA)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControlA.ResumeLayout(False)
        Me.TabControlB.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TabSetMenu As ToolStripMenuItem
    Friend WithEvents LicenseMenu As ToolStripMenuItem
    Friend WithEvents TabControlA As TabControl
    Friend WithEvents TabPageA1 As TabPage
    Friend WithEvents TabPageA2 As TabPage
    Friend WithEvents TabPageA3 As TabPage
    Friend WithEvents TabPageA4 As TabPage
    Friend WithEvents TabPageA5 As TabPage
    Friend WithEvents TabPageA6 As TabPage
    Friend WithEvents TabPageA7 As TabPage
    Friend WithEvents TabPageA8 As TabPage
    Friend WithEvents TabPageA9 As TabPage
    Friend WithEvents TabPageA10 As TabPage
    Friend WithEvents TabControlB As TabControl
    Friend WithEvents TabPageB1 As TabPage
    Friend WithEvents TabPageB2 As TabPage
    Friend WithEvents TabPageB3 As TabPage
    Friend WithEvents TabPageB4 As TabPage
    Friend WithEvents TabPageB5 As TabPage
    Friend WithEvents TabPageB6 As TabPage
    Friend WithEvents TabPageB7 As TabPage
    Friend WithEvents TabPageB8 As TabPage
    Friend WithEvents TabPageB9 As TabPage
    Friend WithEvents TabPageB10 As TabPage
End Class
