<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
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
        Me.Label43 = New System.Windows.Forms.Label()
        Me.LicenseTxt = New System.Windows.Forms.TextBox()
        Me.SokinBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(20, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 12)
        Me.Label43.TabIndex = 0
        '
        'LicenseTxt
        '
        Me.LicenseTxt.Location = New System.Drawing.Point(20, 50)
        Me.LicenseTxt.Name = "LicenseTxt"
        Me.LicenseTxt.Size = New System.Drawing.Size(240, 19)
        Me.LicenseTxt.TabIndex = 1
        '
        'SokinBtn
        '
        Me.SokinBtn.Location = New System.Drawing.Point(270, 48)
        Me.SokinBtn.Name = "SokinBtn"
        Me.SokinBtn.Size = New System.Drawing.Size(74, 23)
        Me.SokinBtn.TabIndex = 2
        Me.SokinBtn.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 91)
        Me.Controls.Add(Me.SokinBtn)
        Me.Controls.Add(Me.LicenseTxt)
        Me.Controls.Add(Me.Label43)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ライセンス"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label43 As Label
    Friend WithEvents LicenseTxt As TextBox
    Friend WithEvents SokinBtn As Button
End Class
