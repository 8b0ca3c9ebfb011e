<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Note5_Edit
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
        Me.btn_editSure = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_editSure
        '
        Me.btn_editSure.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_editSure.Location = New System.Drawing.Point(0, 442)
        Me.btn_editSure.Name = "btn_editSure"
        Me.btn_editSure.Size = New System.Drawing.Size(279, 37)
        Me.btn_editSure.TabIndex = 0
        Me.btn_editSure.Text = "完成"
        Me.btn_editSure.UseVisualStyleBackColor = True
        '
        'Note5_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(279, 479)
        Me.Controls.Add(Me.btn_editSure)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Note5_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Note 編輯記事"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_editSure As System.Windows.Forms.Button
End Class
