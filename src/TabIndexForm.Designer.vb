<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TabIndexForm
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextB10 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextB9 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextB8 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextB7 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextB6 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextB5 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextB4 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextB3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextB2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextB1 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextA10 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextA9 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextA8 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextA7 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextA6 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextA5 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextA4 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextA3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextA2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextA1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelB = New System.Windows.Forms.Label()
        Me.LabelA = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(304, 405)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(168, 45)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(5, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(74, 36)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(89, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(74, 36)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(35, 14)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(106, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "■ タブ表示の設定"
        '
        'TextB10
        '
        Me.TextB10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB10.Location = New System.Drawing.Point(246, 234)
        Me.TextB10.Name = "TextB10"
        Me.TextB10.Size = New System.Drawing.Size(120, 19)
        Me.TextB10.TabIndex = 80
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(217, 238)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 12)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "B10"
        '
        'TextB9
        '
        Me.TextB9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB9.Location = New System.Drawing.Point(246, 210)
        Me.TextB9.Name = "TextB9"
        Me.TextB9.Size = New System.Drawing.Size(120, 19)
        Me.TextB9.TabIndex = 78
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(217, 214)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 12)
        Me.Label27.TabIndex = 77
        Me.Label27.Text = "B9"
        '
        'TextB8
        '
        Me.TextB8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB8.Location = New System.Drawing.Point(246, 187)
        Me.TextB8.Name = "TextB8"
        Me.TextB8.Size = New System.Drawing.Size(120, 19)
        Me.TextB8.TabIndex = 76
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(217, 191)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 12)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "B8"
        '
        'TextB7
        '
        Me.TextB7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB7.Location = New System.Drawing.Point(246, 164)
        Me.TextB7.Name = "TextB7"
        Me.TextB7.Size = New System.Drawing.Size(120, 19)
        Me.TextB7.TabIndex = 74
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(217, 168)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 12)
        Me.Label29.TabIndex = 73
        Me.Label29.Text = "B7"
        '
        'TextB6
        '
        Me.TextB6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB6.Location = New System.Drawing.Point(246, 141)
        Me.TextB6.Name = "TextB6"
        Me.TextB6.Size = New System.Drawing.Size(120, 19)
        Me.TextB6.TabIndex = 72
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(217, 145)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 12)
        Me.Label30.TabIndex = 71
        Me.Label30.Text = "B6"
        '
        'TextB5
        '
        Me.TextB5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB5.Location = New System.Drawing.Point(246, 118)
        Me.TextB5.Name = "TextB5"
        Me.TextB5.Size = New System.Drawing.Size(120, 19)
        Me.TextB5.TabIndex = 70
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(217, 122)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 12)
        Me.Label31.TabIndex = 69
        Me.Label31.Text = "B5"
        '
        'TextB4
        '
        Me.TextB4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB4.Location = New System.Drawing.Point(246, 95)
        Me.TextB4.Name = "TextB4"
        Me.TextB4.Size = New System.Drawing.Size(120, 19)
        Me.TextB4.TabIndex = 68
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(217, 100)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 12)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "B4"
        '
        'TextB3
        '
        Me.TextB3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB3.Location = New System.Drawing.Point(246, 72)
        Me.TextB3.Name = "TextB3"
        Me.TextB3.Size = New System.Drawing.Size(120, 19)
        Me.TextB3.TabIndex = 66
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(217, 76)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 12)
        Me.Label33.TabIndex = 65
        Me.Label33.Text = "B3"
        '
        'TextB2
        '
        Me.TextB2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB2.Location = New System.Drawing.Point(246, 49)
        Me.TextB2.Name = "TextB2"
        Me.TextB2.Size = New System.Drawing.Size(120, 19)
        Me.TextB2.TabIndex = 64
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(217, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 12)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "B2"
        '
        'TextB1
        '
        Me.TextB1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextB1.Location = New System.Drawing.Point(246, 26)
        Me.TextB1.Name = "TextB1"
        Me.TextB1.Size = New System.Drawing.Size(120, 19)
        Me.TextB1.TabIndex = 62
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(217, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 12)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "B1"
        '
        'TextA10
        '
        Me.TextA10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA10.Location = New System.Drawing.Point(67, 234)
        Me.TextA10.Name = "TextA10"
        Me.TextA10.Size = New System.Drawing.Size(120, 19)
        Me.TextA10.TabIndex = 60
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(38, 238)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 12)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "A10"
        '
        'TextA9
        '
        Me.TextA9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA9.Location = New System.Drawing.Point(67, 210)
        Me.TextA9.Name = "TextA9"
        Me.TextA9.Size = New System.Drawing.Size(120, 19)
        Me.TextA9.TabIndex = 58
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(38, 214)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 12)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "A9"
        '
        'TextA8
        '
        Me.TextA8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA8.Location = New System.Drawing.Point(67, 187)
        Me.TextA8.Name = "TextA8"
        Me.TextA8.Size = New System.Drawing.Size(120, 19)
        Me.TextA8.TabIndex = 56
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(38, 191)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 12)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "A8"
        '
        'TextA7
        '
        Me.TextA7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA7.Location = New System.Drawing.Point(67, 164)
        Me.TextA7.Name = "TextA7"
        Me.TextA7.Size = New System.Drawing.Size(120, 19)
        Me.TextA7.TabIndex = 54
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(38, 168)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 12)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "A7"
        '
        'TextA6
        '
        Me.TextA6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA6.Location = New System.Drawing.Point(67, 141)
        Me.TextA6.Name = "TextA6"
        Me.TextA6.Size = New System.Drawing.Size(120, 19)
        Me.TextA6.TabIndex = 52
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(38, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 12)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "A6"
        '
        'TextA5
        '
        Me.TextA5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA5.Location = New System.Drawing.Point(67, 118)
        Me.TextA5.Name = "TextA5"
        Me.TextA5.Size = New System.Drawing.Size(120, 19)
        Me.TextA5.TabIndex = 50
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(38, 122)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 12)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "A5"
        '
        'TextA4
        '
        Me.TextA4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA4.Location = New System.Drawing.Point(67, 95)
        Me.TextA4.Name = "TextA4"
        Me.TextA4.Size = New System.Drawing.Size(120, 19)
        Me.TextA4.TabIndex = 48
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(38, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 12)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "A4"
        '
        'TextA3
        '
        Me.TextA3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA3.Location = New System.Drawing.Point(67, 72)
        Me.TextA3.Name = "TextA3"
        Me.TextA3.Size = New System.Drawing.Size(120, 19)
        Me.TextA3.TabIndex = 46
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(38, 76)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 12)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "A3"
        '
        'TextA2
        '
        Me.TextA2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA2.Location = New System.Drawing.Point(67, 49)
        Me.TextA2.Name = "TextA2"
        Me.TextA2.Size = New System.Drawing.Size(120, 19)
        Me.TextA2.TabIndex = 44
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(38, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 12)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "A2"
        '
        'TextA1
        '
        Me.TextA1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextA1.Location = New System.Drawing.Point(67, 26)
        Me.TextA1.Name = "TextA1"
        Me.TextA1.Size = New System.Drawing.Size(120, 19)
        Me.TextA1.TabIndex = 42
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(38, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 12)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "A1"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextA1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TextB10)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TextB9)
        Me.Panel1.Controls.Add(Me.TextA2)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.TextB8)
        Me.Panel1.Controls.Add(Me.TextA3)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextB7)
        Me.Panel1.Controls.Add(Me.TextA4)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TextB6)
        Me.Panel1.Controls.Add(Me.TextA5)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.TextB5)
        Me.Panel1.Controls.Add(Me.TextA6)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.TextB4)
        Me.Panel1.Controls.Add(Me.TextA7)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TextB3)
        Me.Panel1.Controls.Add(Me.TextA8)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.TextB2)
        Me.Panel1.Controls.Add(Me.TextA9)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.TextB1)
        Me.Panel1.Controls.Add(Me.TextA10)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Location = New System.Drawing.Point(31, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(417, 266)
        Me.Panel1.TabIndex = 82
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 12)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "アドレス帳B"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(95, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "アドレス帳A"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.LabelB)
        Me.Panel6.Controls.Add(Me.LabelA)
        Me.Panel6.Controls.Add(Me.TrackBar1)
        Me.Panel6.Location = New System.Drawing.Point(31, 334)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(417, 56)
        Me.Panel6.TabIndex = 83
        '
        'LabelB
        '
        Me.LabelB.AutoSize = True
        Me.LabelB.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelB.Location = New System.Drawing.Point(274, 32)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Size = New System.Drawing.Size(108, 13)
        Me.LabelB.TabIndex = 15
        Me.LabelB.Text = "アドレス帳B: 500件"
        '
        'LabelA
        '
        Me.LabelA.AutoSize = True
        Me.LabelA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA.Location = New System.Drawing.Point(275, 11)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(108, 13)
        Me.LabelA.TabIndex = 14
        Me.LabelA.Text = "アドレス帳A: 500件"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(25, 6)
        Me.TrackBar1.Maximum = 5
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(230, 45)
        Me.TrackBar1.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(34, 311)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(189, 17)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "■表示アドレス数 (合計で500件)"
        '
        'TabIndexForm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(484, 461)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TabIndexForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "設定"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label36 As Label
    Friend WithEvents TextB10 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents TextB9 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents TextB8 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents TextB7 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents TextB6 As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents TextB5 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents TextB4 As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents TextB3 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents TextB2 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents TextB1 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TextA10 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents TextA9 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents TextA8 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TextA7 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents TextA6 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TextA5 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents TextA4 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents TextA3 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextA2 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TextA1 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LabelB As Label
    Friend WithEvents LabelA As Label
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents Label15 As Label
End Class
