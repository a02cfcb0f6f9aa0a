Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '変更するには Windows フォーム デザイナを使用してください。 
    '必ず、コードエディタを使った変更をしないでください。
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox10_16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10_10 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2_16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2_10 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox16_16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16_10 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox10_16 = New System.Windows.Forms.TextBox
        Me.TextBox10_2 = New System.Windows.Forms.TextBox
        Me.TextBox10_10 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox2_16 = New System.Windows.Forms.TextBox
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.TextBox2_10 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox16_16 = New System.Windows.Forms.TextBox
        Me.TextBox16_2 = New System.Windows.Forms.TextBox
        Me.TextBox16_10 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(488, 216)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button2, Me.Label11, Me.Label3, Me.Label2, Me.TextBox10_16, Me.TextBox10_2, Me.TextBox10_10, Me.Label1})
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(480, 191)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "１０進数"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(184, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "Help"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(152, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 23)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "0から255まで"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "16進数"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "2進数"
        '
        'TextBox10_16
        '
        Me.TextBox10_16.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox10_16.Enabled = False
        Me.TextBox10_16.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10_16.Location = New System.Drawing.Point(72, 64)
        Me.TextBox10_16.Name = "TextBox10_16"
        Me.TextBox10_16.Size = New System.Drawing.Size(72, 19)
        Me.TextBox10_16.TabIndex = 9
        Me.TextBox10_16.Text = ""
        '
        'TextBox10_2
        '
        Me.TextBox10_2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox10_2.Enabled = False
        Me.TextBox10_2.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10_2.Location = New System.Drawing.Point(72, 40)
        Me.TextBox10_2.Name = "TextBox10_2"
        Me.TextBox10_2.Size = New System.Drawing.Size(72, 19)
        Me.TextBox10_2.TabIndex = 8
        Me.TextBox10_2.Text = ""
        '
        'TextBox10_10
        '
        Me.TextBox10_10.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10_10.Location = New System.Drawing.Point(72, 16)
        Me.TextBox10_10.MaxLength = 3
        Me.TextBox10_10.Name = "TextBox10_10"
        Me.TextBox10_10.Size = New System.Drawing.Size(72, 19)
        Me.TextBox10_10.TabIndex = 7
        Me.TextBox10_10.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "10進数"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button3, Me.Label12, Me.Label4, Me.Label5, Me.TextBox2_16, Me.TextBox2_2, Me.TextBox2_10, Me.Label6})
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(480, 191)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "２進数"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(184, 64)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "Help"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(152, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "先行ゼロ無し"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "16進数"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "2進数"
        '
        'TextBox2_16
        '
        Me.TextBox2_16.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox2_16.Enabled = False
        Me.TextBox2_16.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2_16.Location = New System.Drawing.Point(72, 64)
        Me.TextBox2_16.Name = "TextBox2_16"
        Me.TextBox2_16.Size = New System.Drawing.Size(72, 19)
        Me.TextBox2_16.TabIndex = 16
        Me.TextBox2_16.Text = ""
        '
        'TextBox2_2
        '
        Me.TextBox2_2.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2_2.Location = New System.Drawing.Point(72, 40)
        Me.TextBox2_2.MaxLength = 8
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.Size = New System.Drawing.Size(72, 19)
        Me.TextBox2_2.TabIndex = 15
        Me.TextBox2_2.Text = ""
        '
        'TextBox2_10
        '
        Me.TextBox2_10.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox2_10.Enabled = False
        Me.TextBox2_10.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2_10.Location = New System.Drawing.Point(72, 16)
        Me.TextBox2_10.Name = "TextBox2_10"
        Me.TextBox2_10.Size = New System.Drawing.Size(72, 19)
        Me.TextBox2_10.TabIndex = 14
        Me.TextBox2_10.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "10進数"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Label10, Me.Label7, Me.Label8, Me.TextBox16_16, Me.TextBox16_2, Me.TextBox16_10, Me.Label9})
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(480, 191)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "１６進数"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(184, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Help"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(152, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "0からＦＦまで大文字で"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "16進数"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "2進数"
        '
        'TextBox16_16
        '
        Me.TextBox16_16.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16_16.Location = New System.Drawing.Point(72, 64)
        Me.TextBox16_16.MaxLength = 2
        Me.TextBox16_16.Name = "TextBox16_16"
        Me.TextBox16_16.Size = New System.Drawing.Size(72, 19)
        Me.TextBox16_16.TabIndex = 23
        Me.TextBox16_16.Text = ""
        '
        'TextBox16_2
        '
        Me.TextBox16_2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox16_2.Enabled = False
        Me.TextBox16_2.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16_2.Location = New System.Drawing.Point(72, 40)
        Me.TextBox16_2.Name = "TextBox16_2"
        Me.TextBox16_2.Size = New System.Drawing.Size(72, 19)
        Me.TextBox16_2.TabIndex = 22
        Me.TextBox16_2.Text = ""
        '
        'TextBox16_10
        '
        Me.TextBox16_10.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox16_10.Enabled = False
        Me.TextBox16_10.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16_10.Location = New System.Drawing.Point(72, 16)
        Me.TextBox16_10.Name = "TextBox16_10"
        Me.TextBox16_10.Size = New System.Drawing.Size(72, 19)
        Me.TextBox16_10.TabIndex = 21
        Me.TextBox16_10.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "10進数"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(280, 117)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "１０進数２進数１６進数変換"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
