<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Note5_Setting
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_x = New System.Windows.Forms.Label()
        Me.txt_x = New System.Windows.Forms.TextBox()
        Me.lbl_y = New System.Windows.Forms.Label()
        Me.txt_y = New System.Windows.Forms.TextBox()
        Me.lbl_bar = New System.Windows.Forms.Label()
        Me.txt_bar = New System.Windows.Forms.TextBox()
        Me.lbl_form = New System.Windows.Forms.Label()
        Me.txt_form = New System.Windows.Forms.TextBox()
        Me.lbl_font = New System.Windows.Forms.Label()
        Me.txt_font = New System.Windows.Forms.TextBox()
        Me.btn_settingSure = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_x
        '
        Me.lbl_x.Location = New System.Drawing.Point(10, 15)
        Me.lbl_x.Name = "lbl_x"
        Me.lbl_x.Size = New System.Drawing.Size(80, 20)
        Me.lbl_x.Text = "X"
        '
        'txt_x
        '
        Me.txt_x.Location = New System.Drawing.Point(95, 12)
        Me.txt_x.Name = "txt_x"
        Me.txt_x.Size = New System.Drawing.Size(170, 22)
        Me.txt_x.TabIndex = 0
        '
        'lbl_y
        '
        Me.lbl_y.Location = New System.Drawing.Point(10, 45)
        Me.lbl_y.Name = "lbl_y"
        Me.lbl_y.Size = New System.Drawing.Size(80, 20)
        Me.lbl_y.Text = "Y"
        '
        'txt_y
        '
        Me.txt_y.Location = New System.Drawing.Point(95, 42)
        Me.txt_y.Name = "txt_y"
        Me.txt_y.Size = New System.Drawing.Size(170, 22)
        Me.txt_y.TabIndex = 1
        '
        'lbl_bar
        '
        Me.lbl_bar.Location = New System.Drawing.Point(10, 75)
        Me.lbl_bar.Name = "lbl_bar"
        Me.lbl_bar.Size = New System.Drawing.Size(80, 20)
        Me.lbl_bar.Text = "標題列顏色"
        '
        'txt_bar
        '
        Me.txt_bar.Location = New System.Drawing.Point(95, 72)
        Me.txt_bar.Name = "txt_bar"
        Me.txt_bar.Size = New System.Drawing.Size(170, 22)
        Me.txt_bar.TabIndex = 2
        '
        'lbl_form
        '
        Me.lbl_form.Location = New System.Drawing.Point(10, 105)
        Me.lbl_form.Name = "lbl_form"
        Me.lbl_form.Size = New System.Drawing.Size(80, 20)
        Me.lbl_form.Text = "視窗顏色"
        '
        'txt_form
        '
        Me.txt_form.Location = New System.Drawing.Point(95, 102)
        Me.txt_form.Name = "txt_form"
        Me.txt_form.Size = New System.Drawing.Size(170, 22)
        Me.txt_form.TabIndex = 3
        '
        'lbl_font
        '
        Me.lbl_font.Location = New System.Drawing.Point(10, 135)
        Me.lbl_font.Name = "lbl_font"
        Me.lbl_font.Size = New System.Drawing.Size(80, 20)
        Me.lbl_font.Text = "字型"
        '
        'txt_font
        '
        Me.txt_font.Location = New System.Drawing.Point(95, 132)
        Me.txt_font.Name = "txt_font"
        Me.txt_font.Size = New System.Drawing.Size(170, 22)
        Me.txt_font.TabIndex = 4
        '
        'btn_settingSure
        '
        Me.btn_settingSure.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_settingSure.Location = New System.Drawing.Point(0, 165)
        Me.btn_settingSure.Name = "btn_settingSure"
        Me.btn_settingSure.Size = New System.Drawing.Size(279, 37)
        Me.btn_settingSure.TabIndex = 5
        Me.btn_settingSure.Text = "完成"
        Me.btn_settingSure.UseVisualStyleBackColor = True
        '
        'Note5_Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(279, 202)
        Me.Controls.Add(Me.lbl_x)
        Me.Controls.Add(Me.txt_x)
        Me.Controls.Add(Me.lbl_y)
        Me.Controls.Add(Me.txt_y)
        Me.Controls.Add(Me.lbl_bar)
        Me.Controls.Add(Me.txt_bar)
        Me.Controls.Add(Me.lbl_form)
        Me.Controls.Add(Me.txt_form)
        Me.Controls.Add(Me.lbl_font)
        Me.Controls.Add(Me.txt_font)
        Me.Controls.Add(Me.btn_settingSure)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Note5_Setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Note 設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_x As System.Windows.Forms.Label
    Friend WithEvents txt_x As System.Windows.Forms.TextBox
    Friend WithEvents lbl_y As System.Windows.Forms.Label
    Friend WithEvents txt_y As System.Windows.Forms.TextBox
    Friend WithEvents lbl_bar As System.Windows.Forms.Label
    Friend WithEvents txt_bar As System.Windows.Forms.TextBox
    Friend WithEvents lbl_form As System.Windows.Forms.Label
    Friend WithEvents txt_form As System.Windows.Forms.TextBox
    Friend WithEvents lbl_font As System.Windows.Forms.Label
    Friend WithEvents txt_font As System.Windows.Forms.TextBox
    Friend WithEvents btn_settingSure As System.Windows.Forms.Button
End Class
