<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DIFForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GRP0 = New System.Windows.Forms.GroupBox
        Me.INBOX0 = New System.Windows.Forms.TextBox
        Me.OUTL0 = New System.Windows.Forms.Button
        Me.OUTH0 = New System.Windows.Forms.Button
        Me.OUTRB0 = New System.Windows.Forms.RadioButton
        Me.INRB0 = New System.Windows.Forms.RadioButton
        Me.GRP1 = New System.Windows.Forms.GroupBox
        Me.INBOX1 = New System.Windows.Forms.TextBox
        Me.OUTL1 = New System.Windows.Forms.Button
        Me.OUTH1 = New System.Windows.Forms.Button
        Me.OUTRB1 = New System.Windows.Forms.RadioButton
        Me.INRB1 = New System.Windows.Forms.RadioButton
        Me.GRP2 = New System.Windows.Forms.GroupBox
        Me.INBOX2 = New System.Windows.Forms.TextBox
        Me.OUTL2 = New System.Windows.Forms.Button
        Me.OUTH2 = New System.Windows.Forms.Button
        Me.OUTRB2 = New System.Windows.Forms.RadioButton
        Me.INRB2 = New System.Windows.Forms.RadioButton
        Me.GRP3 = New System.Windows.Forms.GroupBox
        Me.INBOX3 = New System.Windows.Forms.TextBox
        Me.OUTL3 = New System.Windows.Forms.Button
        Me.OUTH3 = New System.Windows.Forms.Button
        Me.OUTRB3 = New System.Windows.Forms.RadioButton
        Me.INRB3 = New System.Windows.Forms.RadioButton
        Me.GRP4 = New System.Windows.Forms.GroupBox
        Me.INBOX4 = New System.Windows.Forms.TextBox
        Me.OUTL4 = New System.Windows.Forms.Button
        Me.OUTH4 = New System.Windows.Forms.Button
        Me.OUTRB4 = New System.Windows.Forms.RadioButton
        Me.INRB4 = New System.Windows.Forms.RadioButton
        Me.GRP5 = New System.Windows.Forms.GroupBox
        Me.INBOX5 = New System.Windows.Forms.TextBox
        Me.OUTL5 = New System.Windows.Forms.Button
        Me.OUTH5 = New System.Windows.Forms.Button
        Me.OUTRB5 = New System.Windows.Forms.RadioButton
        Me.INRB5 = New System.Windows.Forms.RadioButton
        Me.GRP6 = New System.Windows.Forms.GroupBox
        Me.INBOX6 = New System.Windows.Forms.TextBox
        Me.OUTL6 = New System.Windows.Forms.Button
        Me.OUTH6 = New System.Windows.Forms.Button
        Me.OUTRB6 = New System.Windows.Forms.RadioButton
        Me.INRB6 = New System.Windows.Forms.RadioButton
        Me.GRP7 = New System.Windows.Forms.GroupBox
        Me.INBOX7 = New System.Windows.Forms.TextBox
        Me.OUTL7 = New System.Windows.Forms.Button
        Me.OUTH7 = New System.Windows.Forms.Button
        Me.OUTRB7 = New System.Windows.Forms.RadioButton
        Me.INRB7 = New System.Windows.Forms.RadioButton
        Me.GRP8 = New System.Windows.Forms.GroupBox
        Me.INBOX8 = New System.Windows.Forms.TextBox
        Me.OUTL8 = New System.Windows.Forms.Button
        Me.OUTH8 = New System.Windows.Forms.Button
        Me.OUTRB8 = New System.Windows.Forms.RadioButton
        Me.INRB8 = New System.Windows.Forms.RadioButton
        Me.GRP9 = New System.Windows.Forms.GroupBox
        Me.INBOX9 = New System.Windows.Forms.TextBox
        Me.OUTL9 = New System.Windows.Forms.Button
        Me.OUTH9 = New System.Windows.Forms.Button
        Me.OUTRB9 = New System.Windows.Forms.RadioButton
        Me.INRB9 = New System.Windows.Forms.RadioButton
        Me.GRP10 = New System.Windows.Forms.GroupBox
        Me.INBOX10 = New System.Windows.Forms.TextBox
        Me.OUTL10 = New System.Windows.Forms.Button
        Me.OUTH10 = New System.Windows.Forms.Button
        Me.OUTRB10 = New System.Windows.Forms.RadioButton
        Me.INRB10 = New System.Windows.Forms.RadioButton
        Me.GRP11 = New System.Windows.Forms.GroupBox
        Me.INBOX11 = New System.Windows.Forms.TextBox
        Me.OUTL11 = New System.Windows.Forms.Button
        Me.OUTH11 = New System.Windows.Forms.Button
        Me.OUTRB11 = New System.Windows.Forms.RadioButton
        Me.INRB11 = New System.Windows.Forms.RadioButton
        Me.GRP12 = New System.Windows.Forms.GroupBox
        Me.INBOX12 = New System.Windows.Forms.TextBox
        Me.OUTL12 = New System.Windows.Forms.Button
        Me.OUTH12 = New System.Windows.Forms.Button
        Me.OUTRB12 = New System.Windows.Forms.RadioButton
        Me.INRB12 = New System.Windows.Forms.RadioButton
        Me.GRP13 = New System.Windows.Forms.GroupBox
        Me.INBOX13 = New System.Windows.Forms.TextBox
        Me.OUTL13 = New System.Windows.Forms.Button
        Me.OUTH13 = New System.Windows.Forms.Button
        Me.OUTRB13 = New System.Windows.Forms.RadioButton
        Me.INRB13 = New System.Windows.Forms.RadioButton
        Me.GRP14 = New System.Windows.Forms.GroupBox
        Me.INBOX14 = New System.Windows.Forms.TextBox
        Me.OUTL14 = New System.Windows.Forms.Button
        Me.OUTH14 = New System.Windows.Forms.Button
        Me.OUTRB14 = New System.Windows.Forms.RadioButton
        Me.INRB14 = New System.Windows.Forms.RadioButton
        Me.GRP15 = New System.Windows.Forms.GroupBox
        Me.INBOX15 = New System.Windows.Forms.TextBox
        Me.OUTL15 = New System.Windows.Forms.Button
        Me.OUTH15 = New System.Windows.Forms.Button
        Me.OUTRB15 = New System.Windows.Forms.RadioButton
        Me.INRB15 = New System.Windows.Forms.RadioButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GRP0.SuspendLayout()
        Me.GRP1.SuspendLayout()
        Me.GRP2.SuspendLayout()
        Me.GRP3.SuspendLayout()
        Me.GRP4.SuspendLayout()
        Me.GRP5.SuspendLayout()
        Me.GRP6.SuspendLayout()
        Me.GRP7.SuspendLayout()
        Me.GRP8.SuspendLayout()
        Me.GRP9.SuspendLayout()
        Me.GRP10.SuspendLayout()
        Me.GRP11.SuspendLayout()
        Me.GRP12.SuspendLayout()
        Me.GRP13.SuspendLayout()
        Me.GRP14.SuspendLayout()
        Me.GRP15.SuspendLayout()
        Me.SuspendLayout()
        '
        'GRP0
        '
        Me.GRP0.Controls.Add(Me.INBOX0)
        Me.GRP0.Controls.Add(Me.OUTL0)
        Me.GRP0.Controls.Add(Me.OUTH0)
        Me.GRP0.Controls.Add(Me.OUTRB0)
        Me.GRP0.Controls.Add(Me.INRB0)
        Me.GRP0.Location = New System.Drawing.Point(12, 12)
        Me.GRP0.Name = "GRP0"
        Me.GRP0.Size = New System.Drawing.Size(82, 118)
        Me.GRP0.TabIndex = 0
        Me.GRP0.TabStop = False
        Me.GRP0.Text = "bit0"
        '
        'INBOX0
        '
        Me.INBOX0.Location = New System.Drawing.Point(6, 91)
        Me.INBOX0.Name = "INBOX0"
        Me.INBOX0.Size = New System.Drawing.Size(68, 19)
        Me.INBOX0.TabIndex = 4
        Me.INBOX0.Text = "0"
        Me.INBOX0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL0
        '
        Me.OUTL0.Location = New System.Drawing.Point(43, 59)
        Me.OUTL0.Name = "OUTL0"
        Me.OUTL0.Size = New System.Drawing.Size(31, 25)
        Me.OUTL0.TabIndex = 3
        Me.OUTL0.Text = "0"
        Me.OUTL0.UseVisualStyleBackColor = True
        '
        'OUTH0
        '
        Me.OUTH0.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.OUTH0.Location = New System.Drawing.Point(6, 59)
        Me.OUTH0.Name = "OUTH0"
        Me.OUTH0.Size = New System.Drawing.Size(31, 26)
        Me.OUTH0.TabIndex = 2
        Me.OUTH0.Text = "1"
        Me.OUTH0.UseVisualStyleBackColor = True
        '
        'OUTRB0
        '
        Me.OUTRB0.AutoSize = True
        Me.OUTRB0.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB0.Name = "OUTRB0"
        Me.OUTRB0.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB0.TabIndex = 1
        Me.OUTRB0.Text = "OUTPUT"
        Me.OUTRB0.UseVisualStyleBackColor = True
        '
        'INRB0
        '
        Me.INRB0.AutoSize = True
        Me.INRB0.Checked = True
        Me.INRB0.Location = New System.Drawing.Point(6, 18)
        Me.INRB0.Name = "INRB0"
        Me.INRB0.Size = New System.Drawing.Size(56, 16)
        Me.INRB0.TabIndex = 0
        Me.INRB0.TabStop = True
        Me.INRB0.Text = "INPUT"
        Me.INRB0.UseVisualStyleBackColor = True
        '
        'GRP1
        '
        Me.GRP1.Controls.Add(Me.INBOX1)
        Me.GRP1.Controls.Add(Me.OUTL1)
        Me.GRP1.Controls.Add(Me.OUTH1)
        Me.GRP1.Controls.Add(Me.OUTRB1)
        Me.GRP1.Controls.Add(Me.INRB1)
        Me.GRP1.Location = New System.Drawing.Point(100, 12)
        Me.GRP1.Name = "GRP1"
        Me.GRP1.Size = New System.Drawing.Size(82, 118)
        Me.GRP1.TabIndex = 1
        Me.GRP1.TabStop = False
        Me.GRP1.Text = "bit1"
        '
        'INBOX1
        '
        Me.INBOX1.Location = New System.Drawing.Point(6, 91)
        Me.INBOX1.Name = "INBOX1"
        Me.INBOX1.Size = New System.Drawing.Size(68, 19)
        Me.INBOX1.TabIndex = 4
        Me.INBOX1.Text = "0"
        Me.INBOX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL1
        '
        Me.OUTL1.Location = New System.Drawing.Point(43, 59)
        Me.OUTL1.Name = "OUTL1"
        Me.OUTL1.Size = New System.Drawing.Size(31, 25)
        Me.OUTL1.TabIndex = 3
        Me.OUTL1.Text = "0"
        Me.OUTL1.UseVisualStyleBackColor = True
        '
        'OUTH1
        '
        Me.OUTH1.Location = New System.Drawing.Point(6, 59)
        Me.OUTH1.Name = "OUTH1"
        Me.OUTH1.Size = New System.Drawing.Size(31, 26)
        Me.OUTH1.TabIndex = 2
        Me.OUTH1.Text = "1"
        Me.OUTH1.UseVisualStyleBackColor = True
        '
        'OUTRB1
        '
        Me.OUTRB1.AutoSize = True
        Me.OUTRB1.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB1.Name = "OUTRB1"
        Me.OUTRB1.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB1.TabIndex = 1
        Me.OUTRB1.Text = "OUTPUT"
        Me.OUTRB1.UseVisualStyleBackColor = True
        '
        'INRB1
        '
        Me.INRB1.AutoSize = True
        Me.INRB1.Checked = True
        Me.INRB1.Location = New System.Drawing.Point(6, 18)
        Me.INRB1.Name = "INRB1"
        Me.INRB1.Size = New System.Drawing.Size(56, 16)
        Me.INRB1.TabIndex = 0
        Me.INRB1.TabStop = True
        Me.INRB1.Text = "INPUT"
        Me.INRB1.UseVisualStyleBackColor = True
        '
        'GRP2
        '
        Me.GRP2.Controls.Add(Me.INBOX2)
        Me.GRP2.Controls.Add(Me.OUTL2)
        Me.GRP2.Controls.Add(Me.OUTH2)
        Me.GRP2.Controls.Add(Me.OUTRB2)
        Me.GRP2.Controls.Add(Me.INRB2)
        Me.GRP2.Location = New System.Drawing.Point(188, 12)
        Me.GRP2.Name = "GRP2"
        Me.GRP2.Size = New System.Drawing.Size(82, 118)
        Me.GRP2.TabIndex = 2
        Me.GRP2.TabStop = False
        Me.GRP2.Text = "bit2"
        '
        'INBOX2
        '
        Me.INBOX2.Location = New System.Drawing.Point(6, 91)
        Me.INBOX2.Name = "INBOX2"
        Me.INBOX2.Size = New System.Drawing.Size(68, 19)
        Me.INBOX2.TabIndex = 4
        Me.INBOX2.Text = "0"
        Me.INBOX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL2
        '
        Me.OUTL2.Location = New System.Drawing.Point(43, 59)
        Me.OUTL2.Name = "OUTL2"
        Me.OUTL2.Size = New System.Drawing.Size(31, 25)
        Me.OUTL2.TabIndex = 3
        Me.OUTL2.Text = "0"
        Me.OUTL2.UseVisualStyleBackColor = True
        '
        'OUTH2
        '
        Me.OUTH2.Location = New System.Drawing.Point(6, 59)
        Me.OUTH2.Name = "OUTH2"
        Me.OUTH2.Size = New System.Drawing.Size(31, 26)
        Me.OUTH2.TabIndex = 2
        Me.OUTH2.Text = "1"
        Me.OUTH2.UseVisualStyleBackColor = True
        '
        'OUTRB2
        '
        Me.OUTRB2.AutoSize = True
        Me.OUTRB2.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB2.Name = "OUTRB2"
        Me.OUTRB2.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB2.TabIndex = 1
        Me.OUTRB2.Text = "OUTPUT"
        Me.OUTRB2.UseVisualStyleBackColor = True
        '
        'INRB2
        '
        Me.INRB2.AutoSize = True
        Me.INRB2.Checked = True
        Me.INRB2.Location = New System.Drawing.Point(6, 18)
        Me.INRB2.Name = "INRB2"
        Me.INRB2.Size = New System.Drawing.Size(56, 16)
        Me.INRB2.TabIndex = 0
        Me.INRB2.TabStop = True
        Me.INRB2.Text = "INPUT"
        Me.INRB2.UseVisualStyleBackColor = True
        '
        'GRP3
        '
        Me.GRP3.Controls.Add(Me.INBOX3)
        Me.GRP3.Controls.Add(Me.OUTL3)
        Me.GRP3.Controls.Add(Me.OUTH3)
        Me.GRP3.Controls.Add(Me.OUTRB3)
        Me.GRP3.Controls.Add(Me.INRB3)
        Me.GRP3.Location = New System.Drawing.Point(276, 12)
        Me.GRP3.Name = "GRP3"
        Me.GRP3.Size = New System.Drawing.Size(82, 118)
        Me.GRP3.TabIndex = 3
        Me.GRP3.TabStop = False
        Me.GRP3.Text = "bit3"
        '
        'INBOX3
        '
        Me.INBOX3.Location = New System.Drawing.Point(6, 91)
        Me.INBOX3.Name = "INBOX3"
        Me.INBOX3.Size = New System.Drawing.Size(68, 19)
        Me.INBOX3.TabIndex = 4
        Me.INBOX3.Text = "0"
        Me.INBOX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL3
        '
        Me.OUTL3.Location = New System.Drawing.Point(43, 59)
        Me.OUTL3.Name = "OUTL3"
        Me.OUTL3.Size = New System.Drawing.Size(31, 25)
        Me.OUTL3.TabIndex = 3
        Me.OUTL3.Text = "0"
        Me.OUTL3.UseVisualStyleBackColor = True
        '
        'OUTH3
        '
        Me.OUTH3.Location = New System.Drawing.Point(6, 59)
        Me.OUTH3.Name = "OUTH3"
        Me.OUTH3.Size = New System.Drawing.Size(31, 26)
        Me.OUTH3.TabIndex = 2
        Me.OUTH3.Text = "1"
        Me.OUTH3.UseVisualStyleBackColor = True
        '
        'OUTRB3
        '
        Me.OUTRB3.AutoSize = True
        Me.OUTRB3.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB3.Name = "OUTRB3"
        Me.OUTRB3.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB3.TabIndex = 1
        Me.OUTRB3.Text = "OUTPUT"
        Me.OUTRB3.UseVisualStyleBackColor = True
        '
        'INRB3
        '
        Me.INRB3.AutoSize = True
        Me.INRB3.Checked = True
        Me.INRB3.Location = New System.Drawing.Point(6, 18)
        Me.INRB3.Name = "INRB3"
        Me.INRB3.Size = New System.Drawing.Size(56, 16)
        Me.INRB3.TabIndex = 0
        Me.INRB3.TabStop = True
        Me.INRB3.Text = "INPUT"
        Me.INRB3.UseVisualStyleBackColor = True
        '
        'GRP4
        '
        Me.GRP4.Controls.Add(Me.INBOX4)
        Me.GRP4.Controls.Add(Me.OUTL4)
        Me.GRP4.Controls.Add(Me.OUTH4)
        Me.GRP4.Controls.Add(Me.OUTRB4)
        Me.GRP4.Controls.Add(Me.INRB4)
        Me.GRP4.Location = New System.Drawing.Point(364, 12)
        Me.GRP4.Name = "GRP4"
        Me.GRP4.Size = New System.Drawing.Size(82, 118)
        Me.GRP4.TabIndex = 4
        Me.GRP4.TabStop = False
        Me.GRP4.Text = "bit4"
        '
        'INBOX4
        '
        Me.INBOX4.Location = New System.Drawing.Point(6, 91)
        Me.INBOX4.Name = "INBOX4"
        Me.INBOX4.Size = New System.Drawing.Size(68, 19)
        Me.INBOX4.TabIndex = 4
        Me.INBOX4.Text = "0"
        Me.INBOX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL4
        '
        Me.OUTL4.Location = New System.Drawing.Point(43, 59)
        Me.OUTL4.Name = "OUTL4"
        Me.OUTL4.Size = New System.Drawing.Size(31, 25)
        Me.OUTL4.TabIndex = 3
        Me.OUTL4.Text = "0"
        Me.OUTL4.UseVisualStyleBackColor = True
        '
        'OUTH4
        '
        Me.OUTH4.Location = New System.Drawing.Point(6, 59)
        Me.OUTH4.Name = "OUTH4"
        Me.OUTH4.Size = New System.Drawing.Size(31, 26)
        Me.OUTH4.TabIndex = 2
        Me.OUTH4.Text = "1"
        Me.OUTH4.UseVisualStyleBackColor = True
        '
        'OUTRB4
        '
        Me.OUTRB4.AutoSize = True
        Me.OUTRB4.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB4.Name = "OUTRB4"
        Me.OUTRB4.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB4.TabIndex = 1
        Me.OUTRB4.Text = "OUTPUT"
        Me.OUTRB4.UseVisualStyleBackColor = True
        '
        'INRB4
        '
        Me.INRB4.AutoSize = True
        Me.INRB4.Checked = True
        Me.INRB4.Location = New System.Drawing.Point(6, 18)
        Me.INRB4.Name = "INRB4"
        Me.INRB4.Size = New System.Drawing.Size(56, 16)
        Me.INRB4.TabIndex = 0
        Me.INRB4.TabStop = True
        Me.INRB4.Text = "INPUT"
        Me.INRB4.UseVisualStyleBackColor = True
        '
        'GRP5
        '
        Me.GRP5.Controls.Add(Me.INBOX5)
        Me.GRP5.Controls.Add(Me.OUTL5)
        Me.GRP5.Controls.Add(Me.OUTH5)
        Me.GRP5.Controls.Add(Me.OUTRB5)
        Me.GRP5.Controls.Add(Me.INRB5)
        Me.GRP5.Location = New System.Drawing.Point(452, 12)
        Me.GRP5.Name = "GRP5"
        Me.GRP5.Size = New System.Drawing.Size(82, 118)
        Me.GRP5.TabIndex = 5
        Me.GRP5.TabStop = False
        Me.GRP5.Text = "bit5"
        '
        'INBOX5
        '
        Me.INBOX5.Location = New System.Drawing.Point(6, 91)
        Me.INBOX5.Name = "INBOX5"
        Me.INBOX5.Size = New System.Drawing.Size(68, 19)
        Me.INBOX5.TabIndex = 4
        Me.INBOX5.Text = "0"
        Me.INBOX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL5
        '
        Me.OUTL5.Location = New System.Drawing.Point(43, 59)
        Me.OUTL5.Name = "OUTL5"
        Me.OUTL5.Size = New System.Drawing.Size(31, 25)
        Me.OUTL5.TabIndex = 3
        Me.OUTL5.Text = "0"
        Me.OUTL5.UseVisualStyleBackColor = True
        '
        'OUTH5
        '
        Me.OUTH5.Location = New System.Drawing.Point(6, 59)
        Me.OUTH5.Name = "OUTH5"
        Me.OUTH5.Size = New System.Drawing.Size(31, 26)
        Me.OUTH5.TabIndex = 2
        Me.OUTH5.Text = "1"
        Me.OUTH5.UseVisualStyleBackColor = True
        '
        'OUTRB5
        '
        Me.OUTRB5.AutoSize = True
        Me.OUTRB5.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB5.Name = "OUTRB5"
        Me.OUTRB5.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB5.TabIndex = 1
        Me.OUTRB5.Text = "OUTPUT"
        Me.OUTRB5.UseVisualStyleBackColor = True
        '
        'INRB5
        '
        Me.INRB5.AutoSize = True
        Me.INRB5.Checked = True
        Me.INRB5.Location = New System.Drawing.Point(6, 18)
        Me.INRB5.Name = "INRB5"
        Me.INRB5.Size = New System.Drawing.Size(56, 16)
        Me.INRB5.TabIndex = 0
        Me.INRB5.TabStop = True
        Me.INRB5.Text = "INPUT"
        Me.INRB5.UseVisualStyleBackColor = True
        '
        'GRP6
        '
        Me.GRP6.Controls.Add(Me.INBOX6)
        Me.GRP6.Controls.Add(Me.OUTL6)
        Me.GRP6.Controls.Add(Me.OUTH6)
        Me.GRP6.Controls.Add(Me.OUTRB6)
        Me.GRP6.Controls.Add(Me.INRB6)
        Me.GRP6.Location = New System.Drawing.Point(540, 12)
        Me.GRP6.Name = "GRP6"
        Me.GRP6.Size = New System.Drawing.Size(82, 118)
        Me.GRP6.TabIndex = 6
        Me.GRP6.TabStop = False
        Me.GRP6.Text = "bit6"
        '
        'INBOX6
        '
        Me.INBOX6.Location = New System.Drawing.Point(6, 91)
        Me.INBOX6.Name = "INBOX6"
        Me.INBOX6.Size = New System.Drawing.Size(68, 19)
        Me.INBOX6.TabIndex = 4
        Me.INBOX6.Text = "0"
        Me.INBOX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL6
        '
        Me.OUTL6.Location = New System.Drawing.Point(43, 59)
        Me.OUTL6.Name = "OUTL6"
        Me.OUTL6.Size = New System.Drawing.Size(31, 25)
        Me.OUTL6.TabIndex = 3
        Me.OUTL6.Text = "0"
        Me.OUTL6.UseVisualStyleBackColor = True
        '
        'OUTH6
        '
        Me.OUTH6.Location = New System.Drawing.Point(6, 59)
        Me.OUTH6.Name = "OUTH6"
        Me.OUTH6.Size = New System.Drawing.Size(31, 26)
        Me.OUTH6.TabIndex = 2
        Me.OUTH6.Text = "1"
        Me.OUTH6.UseVisualStyleBackColor = True
        '
        'OUTRB6
        '
        Me.OUTRB6.AutoSize = True
        Me.OUTRB6.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB6.Name = "OUTRB6"
        Me.OUTRB6.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB6.TabIndex = 1
        Me.OUTRB6.Text = "OUTPUT"
        Me.OUTRB6.UseVisualStyleBackColor = True
        '
        'INRB6
        '
        Me.INRB6.AutoSize = True
        Me.INRB6.Checked = True
        Me.INRB6.Location = New System.Drawing.Point(6, 18)
        Me.INRB6.Name = "INRB6"
        Me.INRB6.Size = New System.Drawing.Size(56, 16)
        Me.INRB6.TabIndex = 0
        Me.INRB6.TabStop = True
        Me.INRB6.Text = "INPUT"
        Me.INRB6.UseVisualStyleBackColor = True
        '
        'GRP7
        '
        Me.GRP7.Controls.Add(Me.INBOX7)
        Me.GRP7.Controls.Add(Me.OUTL7)
        Me.GRP7.Controls.Add(Me.OUTH7)
        Me.GRP7.Controls.Add(Me.OUTRB7)
        Me.GRP7.Controls.Add(Me.INRB7)
        Me.GRP7.Location = New System.Drawing.Point(628, 12)
        Me.GRP7.Name = "GRP7"
        Me.GRP7.Size = New System.Drawing.Size(82, 118)
        Me.GRP7.TabIndex = 7
        Me.GRP7.TabStop = False
        Me.GRP7.Text = "bit7"
        '
        'INBOX7
        '
        Me.INBOX7.Location = New System.Drawing.Point(6, 91)
        Me.INBOX7.Name = "INBOX7"
        Me.INBOX7.Size = New System.Drawing.Size(68, 19)
        Me.INBOX7.TabIndex = 4
        Me.INBOX7.Text = "0"
        Me.INBOX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL7
        '
        Me.OUTL7.Location = New System.Drawing.Point(43, 59)
        Me.OUTL7.Name = "OUTL7"
        Me.OUTL7.Size = New System.Drawing.Size(31, 25)
        Me.OUTL7.TabIndex = 3
        Me.OUTL7.Text = "0"
        Me.OUTL7.UseVisualStyleBackColor = True
        '
        'OUTH7
        '
        Me.OUTH7.Location = New System.Drawing.Point(6, 59)
        Me.OUTH7.Name = "OUTH7"
        Me.OUTH7.Size = New System.Drawing.Size(31, 26)
        Me.OUTH7.TabIndex = 2
        Me.OUTH7.Text = "1"
        Me.OUTH7.UseVisualStyleBackColor = True
        '
        'OUTRB7
        '
        Me.OUTRB7.AutoSize = True
        Me.OUTRB7.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB7.Name = "OUTRB7"
        Me.OUTRB7.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB7.TabIndex = 1
        Me.OUTRB7.Text = "OUTPUT"
        Me.OUTRB7.UseVisualStyleBackColor = True
        '
        'INRB7
        '
        Me.INRB7.AutoSize = True
        Me.INRB7.Checked = True
        Me.INRB7.Location = New System.Drawing.Point(6, 18)
        Me.INRB7.Name = "INRB7"
        Me.INRB7.Size = New System.Drawing.Size(56, 16)
        Me.INRB7.TabIndex = 0
        Me.INRB7.TabStop = True
        Me.INRB7.Text = "INPUT"
        Me.INRB7.UseVisualStyleBackColor = True
        '
        'GRP8
        '
        Me.GRP8.Controls.Add(Me.INBOX8)
        Me.GRP8.Controls.Add(Me.OUTL8)
        Me.GRP8.Controls.Add(Me.OUTH8)
        Me.GRP8.Controls.Add(Me.OUTRB8)
        Me.GRP8.Controls.Add(Me.INRB8)
        Me.GRP8.Location = New System.Drawing.Point(12, 136)
        Me.GRP8.Name = "GRP8"
        Me.GRP8.Size = New System.Drawing.Size(82, 118)
        Me.GRP8.TabIndex = 8
        Me.GRP8.TabStop = False
        Me.GRP8.Text = "bit8"
        '
        'INBOX8
        '
        Me.INBOX8.Location = New System.Drawing.Point(6, 91)
        Me.INBOX8.Name = "INBOX8"
        Me.INBOX8.Size = New System.Drawing.Size(68, 19)
        Me.INBOX8.TabIndex = 4
        Me.INBOX8.Text = "0"
        Me.INBOX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL8
        '
        Me.OUTL8.Location = New System.Drawing.Point(43, 59)
        Me.OUTL8.Name = "OUTL8"
        Me.OUTL8.Size = New System.Drawing.Size(31, 25)
        Me.OUTL8.TabIndex = 3
        Me.OUTL8.Text = "0"
        Me.OUTL8.UseVisualStyleBackColor = True
        '
        'OUTH8
        '
        Me.OUTH8.Location = New System.Drawing.Point(6, 59)
        Me.OUTH8.Name = "OUTH8"
        Me.OUTH8.Size = New System.Drawing.Size(31, 26)
        Me.OUTH8.TabIndex = 2
        Me.OUTH8.Text = "1"
        Me.OUTH8.UseVisualStyleBackColor = True
        '
        'OUTRB8
        '
        Me.OUTRB8.AutoSize = True
        Me.OUTRB8.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB8.Name = "OUTRB8"
        Me.OUTRB8.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB8.TabIndex = 1
        Me.OUTRB8.Text = "OUTPUT"
        Me.OUTRB8.UseVisualStyleBackColor = True
        '
        'INRB8
        '
        Me.INRB8.AutoSize = True
        Me.INRB8.Checked = True
        Me.INRB8.Location = New System.Drawing.Point(6, 18)
        Me.INRB8.Name = "INRB8"
        Me.INRB8.Size = New System.Drawing.Size(56, 16)
        Me.INRB8.TabIndex = 0
        Me.INRB8.TabStop = True
        Me.INRB8.Text = "INPUT"
        Me.INRB8.UseVisualStyleBackColor = True
        '
        'GRP9
        '
        Me.GRP9.Controls.Add(Me.INBOX9)
        Me.GRP9.Controls.Add(Me.OUTL9)
        Me.GRP9.Controls.Add(Me.OUTH9)
        Me.GRP9.Controls.Add(Me.OUTRB9)
        Me.GRP9.Controls.Add(Me.INRB9)
        Me.GRP9.Location = New System.Drawing.Point(100, 136)
        Me.GRP9.Name = "GRP9"
        Me.GRP9.Size = New System.Drawing.Size(82, 118)
        Me.GRP9.TabIndex = 9
        Me.GRP9.TabStop = False
        Me.GRP9.Text = "bit9"
        '
        'INBOX9
        '
        Me.INBOX9.Location = New System.Drawing.Point(6, 91)
        Me.INBOX9.Name = "INBOX9"
        Me.INBOX9.Size = New System.Drawing.Size(68, 19)
        Me.INBOX9.TabIndex = 4
        Me.INBOX9.Text = "0"
        Me.INBOX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL9
        '
        Me.OUTL9.Location = New System.Drawing.Point(43, 59)
        Me.OUTL9.Name = "OUTL9"
        Me.OUTL9.Size = New System.Drawing.Size(31, 25)
        Me.OUTL9.TabIndex = 3
        Me.OUTL9.Text = "0"
        Me.OUTL9.UseVisualStyleBackColor = True
        '
        'OUTH9
        '
        Me.OUTH9.Location = New System.Drawing.Point(6, 59)
        Me.OUTH9.Name = "OUTH9"
        Me.OUTH9.Size = New System.Drawing.Size(31, 26)
        Me.OUTH9.TabIndex = 2
        Me.OUTH9.Text = "1"
        Me.OUTH9.UseVisualStyleBackColor = True
        '
        'OUTRB9
        '
        Me.OUTRB9.AutoSize = True
        Me.OUTRB9.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB9.Name = "OUTRB9"
        Me.OUTRB9.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB9.TabIndex = 1
        Me.OUTRB9.Text = "OUTPUT"
        Me.OUTRB9.UseVisualStyleBackColor = True
        '
        'INRB9
        '
        Me.INRB9.AutoSize = True
        Me.INRB9.Checked = True
        Me.INRB9.Location = New System.Drawing.Point(6, 18)
        Me.INRB9.Name = "INRB9"
        Me.INRB9.Size = New System.Drawing.Size(56, 16)
        Me.INRB9.TabIndex = 0
        Me.INRB9.TabStop = True
        Me.INRB9.Text = "INPUT"
        Me.INRB9.UseVisualStyleBackColor = True
        '
        'GRP10
        '
        Me.GRP10.Controls.Add(Me.INBOX10)
        Me.GRP10.Controls.Add(Me.OUTL10)
        Me.GRP10.Controls.Add(Me.OUTH10)
        Me.GRP10.Controls.Add(Me.OUTRB10)
        Me.GRP10.Controls.Add(Me.INRB10)
        Me.GRP10.Location = New System.Drawing.Point(188, 136)
        Me.GRP10.Name = "GRP10"
        Me.GRP10.Size = New System.Drawing.Size(82, 118)
        Me.GRP10.TabIndex = 10
        Me.GRP10.TabStop = False
        Me.GRP10.Text = "bit10"
        '
        'INBOX10
        '
        Me.INBOX10.Location = New System.Drawing.Point(6, 91)
        Me.INBOX10.Name = "INBOX10"
        Me.INBOX10.Size = New System.Drawing.Size(68, 19)
        Me.INBOX10.TabIndex = 4
        Me.INBOX10.Text = "0"
        Me.INBOX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL10
        '
        Me.OUTL10.Location = New System.Drawing.Point(43, 59)
        Me.OUTL10.Name = "OUTL10"
        Me.OUTL10.Size = New System.Drawing.Size(31, 25)
        Me.OUTL10.TabIndex = 3
        Me.OUTL10.Text = "0"
        Me.OUTL10.UseVisualStyleBackColor = True
        '
        'OUTH10
        '
        Me.OUTH10.Location = New System.Drawing.Point(6, 59)
        Me.OUTH10.Name = "OUTH10"
        Me.OUTH10.Size = New System.Drawing.Size(31, 26)
        Me.OUTH10.TabIndex = 2
        Me.OUTH10.Text = "1"
        Me.OUTH10.UseVisualStyleBackColor = True
        '
        'OUTRB10
        '
        Me.OUTRB10.AutoSize = True
        Me.OUTRB10.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB10.Name = "OUTRB10"
        Me.OUTRB10.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB10.TabIndex = 1
        Me.OUTRB10.Text = "OUTPUT"
        Me.OUTRB10.UseVisualStyleBackColor = True
        '
        'INRB10
        '
        Me.INRB10.AutoSize = True
        Me.INRB10.Checked = True
        Me.INRB10.Location = New System.Drawing.Point(6, 18)
        Me.INRB10.Name = "INRB10"
        Me.INRB10.Size = New System.Drawing.Size(56, 16)
        Me.INRB10.TabIndex = 0
        Me.INRB10.TabStop = True
        Me.INRB10.Text = "INPUT"
        Me.INRB10.UseVisualStyleBackColor = True
        '
        'GRP11
        '
        Me.GRP11.Controls.Add(Me.INBOX11)
        Me.GRP11.Controls.Add(Me.OUTL11)
        Me.GRP11.Controls.Add(Me.OUTH11)
        Me.GRP11.Controls.Add(Me.OUTRB11)
        Me.GRP11.Controls.Add(Me.INRB11)
        Me.GRP11.Location = New System.Drawing.Point(276, 136)
        Me.GRP11.Name = "GRP11"
        Me.GRP11.Size = New System.Drawing.Size(82, 118)
        Me.GRP11.TabIndex = 11
        Me.GRP11.TabStop = False
        Me.GRP11.Text = "bit11"
        '
        'INBOX11
        '
        Me.INBOX11.Location = New System.Drawing.Point(6, 91)
        Me.INBOX11.Name = "INBOX11"
        Me.INBOX11.Size = New System.Drawing.Size(68, 19)
        Me.INBOX11.TabIndex = 4
        Me.INBOX11.Text = "0"
        Me.INBOX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL11
        '
        Me.OUTL11.Location = New System.Drawing.Point(43, 59)
        Me.OUTL11.Name = "OUTL11"
        Me.OUTL11.Size = New System.Drawing.Size(31, 25)
        Me.OUTL11.TabIndex = 3
        Me.OUTL11.Text = "0"
        Me.OUTL11.UseVisualStyleBackColor = True
        '
        'OUTH11
        '
        Me.OUTH11.Location = New System.Drawing.Point(6, 59)
        Me.OUTH11.Name = "OUTH11"
        Me.OUTH11.Size = New System.Drawing.Size(31, 26)
        Me.OUTH11.TabIndex = 2
        Me.OUTH11.Text = "1"
        Me.OUTH11.UseVisualStyleBackColor = True
        '
        'OUTRB11
        '
        Me.OUTRB11.AutoSize = True
        Me.OUTRB11.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB11.Name = "OUTRB11"
        Me.OUTRB11.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB11.TabIndex = 1
        Me.OUTRB11.Text = "OUTPUT"
        Me.OUTRB11.UseVisualStyleBackColor = True
        '
        'INRB11
        '
        Me.INRB11.AutoSize = True
        Me.INRB11.Checked = True
        Me.INRB11.Location = New System.Drawing.Point(6, 18)
        Me.INRB11.Name = "INRB11"
        Me.INRB11.Size = New System.Drawing.Size(56, 16)
        Me.INRB11.TabIndex = 0
        Me.INRB11.TabStop = True
        Me.INRB11.Text = "INPUT"
        Me.INRB11.UseVisualStyleBackColor = True
        '
        'GRP12
        '
        Me.GRP12.Controls.Add(Me.INBOX12)
        Me.GRP12.Controls.Add(Me.OUTL12)
        Me.GRP12.Controls.Add(Me.OUTH12)
        Me.GRP12.Controls.Add(Me.OUTRB12)
        Me.GRP12.Controls.Add(Me.INRB12)
        Me.GRP12.Location = New System.Drawing.Point(364, 136)
        Me.GRP12.Name = "GRP12"
        Me.GRP12.Size = New System.Drawing.Size(82, 118)
        Me.GRP12.TabIndex = 12
        Me.GRP12.TabStop = False
        Me.GRP12.Text = "bit12"
        '
        'INBOX12
        '
        Me.INBOX12.Location = New System.Drawing.Point(6, 91)
        Me.INBOX12.Name = "INBOX12"
        Me.INBOX12.Size = New System.Drawing.Size(68, 19)
        Me.INBOX12.TabIndex = 4
        Me.INBOX12.Text = "0"
        Me.INBOX12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL12
        '
        Me.OUTL12.Location = New System.Drawing.Point(43, 59)
        Me.OUTL12.Name = "OUTL12"
        Me.OUTL12.Size = New System.Drawing.Size(31, 25)
        Me.OUTL12.TabIndex = 3
        Me.OUTL12.Text = "0"
        Me.OUTL12.UseVisualStyleBackColor = True
        '
        'OUTH12
        '
        Me.OUTH12.Location = New System.Drawing.Point(6, 59)
        Me.OUTH12.Name = "OUTH12"
        Me.OUTH12.Size = New System.Drawing.Size(31, 26)
        Me.OUTH12.TabIndex = 2
        Me.OUTH12.Text = "1"
        Me.OUTH12.UseVisualStyleBackColor = True
        '
        'OUTRB12
        '
        Me.OUTRB12.AutoSize = True
        Me.OUTRB12.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB12.Name = "OUTRB12"
        Me.OUTRB12.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB12.TabIndex = 1
        Me.OUTRB12.Text = "OUTPUT"
        Me.OUTRB12.UseVisualStyleBackColor = True
        '
        'INRB12
        '
        Me.INRB12.AutoSize = True
        Me.INRB12.Checked = True
        Me.INRB12.Location = New System.Drawing.Point(6, 18)
        Me.INRB12.Name = "INRB12"
        Me.INRB12.Size = New System.Drawing.Size(56, 16)
        Me.INRB12.TabIndex = 0
        Me.INRB12.TabStop = True
        Me.INRB12.Text = "INPUT"
        Me.INRB12.UseVisualStyleBackColor = True
        '
        'GRP13
        '
        Me.GRP13.Controls.Add(Me.INBOX13)
        Me.GRP13.Controls.Add(Me.OUTL13)
        Me.GRP13.Controls.Add(Me.OUTH13)
        Me.GRP13.Controls.Add(Me.OUTRB13)
        Me.GRP13.Controls.Add(Me.INRB13)
        Me.GRP13.Location = New System.Drawing.Point(452, 136)
        Me.GRP13.Name = "GRP13"
        Me.GRP13.Size = New System.Drawing.Size(82, 118)
        Me.GRP13.TabIndex = 13
        Me.GRP13.TabStop = False
        Me.GRP13.Text = "bit13"
        '
        'INBOX13
        '
        Me.INBOX13.Location = New System.Drawing.Point(6, 91)
        Me.INBOX13.Name = "INBOX13"
        Me.INBOX13.Size = New System.Drawing.Size(68, 19)
        Me.INBOX13.TabIndex = 4
        Me.INBOX13.Text = "0"
        Me.INBOX13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL13
        '
        Me.OUTL13.Location = New System.Drawing.Point(43, 59)
        Me.OUTL13.Name = "OUTL13"
        Me.OUTL13.Size = New System.Drawing.Size(31, 25)
        Me.OUTL13.TabIndex = 3
        Me.OUTL13.Text = "0"
        Me.OUTL13.UseVisualStyleBackColor = True
        '
        'OUTH13
        '
        Me.OUTH13.Location = New System.Drawing.Point(6, 59)
        Me.OUTH13.Name = "OUTH13"
        Me.OUTH13.Size = New System.Drawing.Size(31, 26)
        Me.OUTH13.TabIndex = 2
        Me.OUTH13.Text = "1"
        Me.OUTH13.UseVisualStyleBackColor = True
        '
        'OUTRB13
        '
        Me.OUTRB13.AutoSize = True
        Me.OUTRB13.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB13.Name = "OUTRB13"
        Me.OUTRB13.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB13.TabIndex = 1
        Me.OUTRB13.Text = "OUTPUT"
        Me.OUTRB13.UseVisualStyleBackColor = True
        '
        'INRB13
        '
        Me.INRB13.AutoSize = True
        Me.INRB13.Checked = True
        Me.INRB13.Location = New System.Drawing.Point(6, 18)
        Me.INRB13.Name = "INRB13"
        Me.INRB13.Size = New System.Drawing.Size(56, 16)
        Me.INRB13.TabIndex = 0
        Me.INRB13.TabStop = True
        Me.INRB13.Text = "INPUT"
        Me.INRB13.UseVisualStyleBackColor = True
        '
        'GRP14
        '
        Me.GRP14.Controls.Add(Me.INBOX14)
        Me.GRP14.Controls.Add(Me.OUTL14)
        Me.GRP14.Controls.Add(Me.OUTH14)
        Me.GRP14.Controls.Add(Me.OUTRB14)
        Me.GRP14.Controls.Add(Me.INRB14)
        Me.GRP14.Location = New System.Drawing.Point(540, 136)
        Me.GRP14.Name = "GRP14"
        Me.GRP14.Size = New System.Drawing.Size(82, 118)
        Me.GRP14.TabIndex = 14
        Me.GRP14.TabStop = False
        Me.GRP14.Text = "bit14"
        '
        'INBOX14
        '
        Me.INBOX14.Location = New System.Drawing.Point(6, 91)
        Me.INBOX14.Name = "INBOX14"
        Me.INBOX14.Size = New System.Drawing.Size(68, 19)
        Me.INBOX14.TabIndex = 4
        Me.INBOX14.Text = "0"
        Me.INBOX14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL14
        '
        Me.OUTL14.Location = New System.Drawing.Point(43, 59)
        Me.OUTL14.Name = "OUTL14"
        Me.OUTL14.Size = New System.Drawing.Size(31, 25)
        Me.OUTL14.TabIndex = 3
        Me.OUTL14.Text = "0"
        Me.OUTL14.UseVisualStyleBackColor = True
        '
        'OUTH14
        '
        Me.OUTH14.Location = New System.Drawing.Point(6, 59)
        Me.OUTH14.Name = "OUTH14"
        Me.OUTH14.Size = New System.Drawing.Size(31, 26)
        Me.OUTH14.TabIndex = 2
        Me.OUTH14.Text = "1"
        Me.OUTH14.UseVisualStyleBackColor = True
        '
        'OUTRB14
        '
        Me.OUTRB14.AutoSize = True
        Me.OUTRB14.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB14.Name = "OUTRB14"
        Me.OUTRB14.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB14.TabIndex = 1
        Me.OUTRB14.Text = "OUTPUT"
        Me.OUTRB14.UseVisualStyleBackColor = True
        '
        'INRB14
        '
        Me.INRB14.AutoSize = True
        Me.INRB14.Checked = True
        Me.INRB14.Location = New System.Drawing.Point(6, 18)
        Me.INRB14.Name = "INRB14"
        Me.INRB14.Size = New System.Drawing.Size(56, 16)
        Me.INRB14.TabIndex = 0
        Me.INRB14.TabStop = True
        Me.INRB14.Text = "INPUT"
        Me.INRB14.UseVisualStyleBackColor = True
        '
        'GRP15
        '
        Me.GRP15.Controls.Add(Me.INBOX15)
        Me.GRP15.Controls.Add(Me.OUTL15)
        Me.GRP15.Controls.Add(Me.OUTH15)
        Me.GRP15.Controls.Add(Me.OUTRB15)
        Me.GRP15.Controls.Add(Me.INRB15)
        Me.GRP15.Location = New System.Drawing.Point(628, 136)
        Me.GRP15.Name = "GRP15"
        Me.GRP15.Size = New System.Drawing.Size(82, 118)
        Me.GRP15.TabIndex = 15
        Me.GRP15.TabStop = False
        Me.GRP15.Text = "bit15"
        '
        'INBOX15
        '
        Me.INBOX15.Location = New System.Drawing.Point(6, 91)
        Me.INBOX15.Name = "INBOX15"
        Me.INBOX15.Size = New System.Drawing.Size(68, 19)
        Me.INBOX15.TabIndex = 4
        Me.INBOX15.Text = "0"
        Me.INBOX15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OUTL15
        '
        Me.OUTL15.Location = New System.Drawing.Point(43, 59)
        Me.OUTL15.Name = "OUTL15"
        Me.OUTL15.Size = New System.Drawing.Size(31, 25)
        Me.OUTL15.TabIndex = 3
        Me.OUTL15.Text = "0"
        Me.OUTL15.UseVisualStyleBackColor = True
        '
        'OUTH15
        '
        Me.OUTH15.Location = New System.Drawing.Point(6, 59)
        Me.OUTH15.Name = "OUTH15"
        Me.OUTH15.Size = New System.Drawing.Size(31, 26)
        Me.OUTH15.TabIndex = 2
        Me.OUTH15.Text = "1"
        Me.OUTH15.UseVisualStyleBackColor = True
        '
        'OUTRB15
        '
        Me.OUTRB15.AutoSize = True
        Me.OUTRB15.Location = New System.Drawing.Point(6, 37)
        Me.OUTRB15.Name = "OUTRB15"
        Me.OUTRB15.Size = New System.Drawing.Size(68, 16)
        Me.OUTRB15.TabIndex = 1
        Me.OUTRB15.Text = "OUTPUT"
        Me.OUTRB15.UseVisualStyleBackColor = True
        '
        'INRB15
        '
        Me.INRB15.AutoSize = True
        Me.INRB15.Checked = True
        Me.INRB15.Location = New System.Drawing.Point(6, 18)
        Me.INRB15.Name = "INRB15"
        Me.INRB15.Size = New System.Drawing.Size(56, 16)
        Me.INRB15.TabIndex = 0
        Me.INRB15.TabStop = True
        Me.INRB15.Text = "INPUT"
        Me.INRB15.UseVisualStyleBackColor = True
        '
        'DIFForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(720, 264)
        Me.Controls.Add(Me.GRP15)
        Me.Controls.Add(Me.GRP14)
        Me.Controls.Add(Me.GRP13)
        Me.Controls.Add(Me.GRP12)
        Me.Controls.Add(Me.GRP11)
        Me.Controls.Add(Me.GRP10)
        Me.Controls.Add(Me.GRP9)
        Me.Controls.Add(Me.GRP8)
        Me.Controls.Add(Me.GRP7)
        Me.Controls.Add(Me.GRP6)
        Me.Controls.Add(Me.GRP5)
        Me.Controls.Add(Me.GRP4)
        Me.Controls.Add(Me.GRP3)
        Me.Controls.Add(Me.GRP2)
        Me.Controls.Add(Me.GRP1)
        Me.Controls.Add(Me.GRP0)
        Me.Name = "DIFForm"
        Me.Text = "TUSB-16DIF"
        Me.GRP0.ResumeLayout(False)
        Me.GRP0.PerformLayout()
        Me.GRP1.ResumeLayout(False)
        Me.GRP1.PerformLayout()
        Me.GRP2.ResumeLayout(False)
        Me.GRP2.PerformLayout()
        Me.GRP3.ResumeLayout(False)
        Me.GRP3.PerformLayout()
        Me.GRP4.ResumeLayout(False)
        Me.GRP4.PerformLayout()
        Me.GRP5.ResumeLayout(False)
        Me.GRP5.PerformLayout()
        Me.GRP6.ResumeLayout(False)
        Me.GRP6.PerformLayout()
        Me.GRP7.ResumeLayout(False)
        Me.GRP7.PerformLayout()
        Me.GRP8.ResumeLayout(False)
        Me.GRP8.PerformLayout()
        Me.GRP9.ResumeLayout(False)
        Me.GRP9.PerformLayout()
        Me.GRP10.ResumeLayout(False)
        Me.GRP10.PerformLayout()
        Me.GRP11.ResumeLayout(False)
        Me.GRP11.PerformLayout()
        Me.GRP12.ResumeLayout(False)
        Me.GRP12.PerformLayout()
        Me.GRP13.ResumeLayout(False)
        Me.GRP13.PerformLayout()
        Me.GRP14.ResumeLayout(False)
        Me.GRP14.PerformLayout()
        Me.GRP15.ResumeLayout(False)
        Me.GRP15.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GRP0 As System.Windows.Forms.GroupBox
    Friend WithEvents INRB0 As System.Windows.Forms.RadioButton
    Friend WithEvents OUTRB0 As System.Windows.Forms.RadioButton
    Friend WithEvents INBOX0 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL0 As System.Windows.Forms.Button
    Friend WithEvents OUTH0 As System.Windows.Forms.Button
    Friend WithEvents GRP1 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX1 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL1 As System.Windows.Forms.Button
    Friend WithEvents OUTH1 As System.Windows.Forms.Button
    Friend WithEvents OUTRB1 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB1 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP2 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX2 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL2 As System.Windows.Forms.Button
    Friend WithEvents OUTH2 As System.Windows.Forms.Button
    Friend WithEvents OUTRB2 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB2 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP3 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX3 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL3 As System.Windows.Forms.Button
    Friend WithEvents OUTH3 As System.Windows.Forms.Button
    Friend WithEvents OUTRB3 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB3 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP4 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX4 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL4 As System.Windows.Forms.Button
    Friend WithEvents OUTH4 As System.Windows.Forms.Button
    Friend WithEvents OUTRB4 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB4 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP5 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX5 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL5 As System.Windows.Forms.Button
    Friend WithEvents OUTH5 As System.Windows.Forms.Button
    Friend WithEvents OUTRB5 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB5 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP6 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX6 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL6 As System.Windows.Forms.Button
    Friend WithEvents OUTH6 As System.Windows.Forms.Button
    Friend WithEvents OUTRB6 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB6 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP7 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX7 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL7 As System.Windows.Forms.Button
    Friend WithEvents OUTH7 As System.Windows.Forms.Button
    Friend WithEvents OUTRB7 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB7 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP8 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX8 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL8 As System.Windows.Forms.Button
    Friend WithEvents OUTH8 As System.Windows.Forms.Button
    Friend WithEvents OUTRB8 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB8 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP9 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX9 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL9 As System.Windows.Forms.Button
    Friend WithEvents OUTH9 As System.Windows.Forms.Button
    Friend WithEvents OUTRB9 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB9 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP10 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX10 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL10 As System.Windows.Forms.Button
    Friend WithEvents OUTH10 As System.Windows.Forms.Button
    Friend WithEvents OUTRB10 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB10 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP11 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX11 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL11 As System.Windows.Forms.Button
    Friend WithEvents OUTH11 As System.Windows.Forms.Button
    Friend WithEvents OUTRB11 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB11 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP12 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX12 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL12 As System.Windows.Forms.Button
    Friend WithEvents OUTH12 As System.Windows.Forms.Button
    Friend WithEvents OUTRB12 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB12 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP13 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX13 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL13 As System.Windows.Forms.Button
    Friend WithEvents OUTH13 As System.Windows.Forms.Button
    Friend WithEvents OUTRB13 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB13 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP14 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX14 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL14 As System.Windows.Forms.Button
    Friend WithEvents OUTH14 As System.Windows.Forms.Button
    Friend WithEvents OUTRB14 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB14 As System.Windows.Forms.RadioButton
    Friend WithEvents GRP15 As System.Windows.Forms.GroupBox
    Friend WithEvents INBOX15 As System.Windows.Forms.TextBox
    Friend WithEvents OUTL15 As System.Windows.Forms.Button
    Friend WithEvents OUTH15 As System.Windows.Forms.Button
    Friend WithEvents OUTRB15 As System.Windows.Forms.RadioButton
    Friend WithEvents INRB15 As System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
