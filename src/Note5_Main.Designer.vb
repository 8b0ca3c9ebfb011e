<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Note5_Main
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Note5_Main))
        Me.controlBar = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_close = New System.Windows.Forms.Label()
        Me.btn_add = New System.Windows.Forms.Label()
        Me.btn_remove = New System.Windows.Forms.Label()
        Me.btn_ReFresh = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'controlBar
        '
        Me.controlBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.controlBar.ContextMenuStrip = Me.ContextMenuStrip1
        Me.controlBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.controlBar.Location = New System.Drawing.Point(0, 0)
        Me.controlBar.Name = "controlBar"
        Me.controlBar.Size = New System.Drawing.Size(230, 30)
        Me.controlBar.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(101, 26)
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'btn_close
        '
        Me.btn_close.AutoSize = True
        Me.btn_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_close.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_close.ForeColor = System.Drawing.Color.Red
        Me.btn_close.Location = New System.Drawing.Point(207, 8)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(19, 16)
        Me.btn_close.TabIndex = 1
        Me.btn_close.Text = "X"
        Me.btn_close.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_add
        '
        Me.btn_add.AutoSize = True
        Me.btn_add.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_add.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_add.ForeColor = System.Drawing.Color.Green
        Me.btn_add.Location = New System.Drawing.Point(6, 8)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(24, 16)
        Me.btn_add.TabIndex = 2
        Me.btn_add.Text = "＋"
        Me.btn_add.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_remove
        '
        Me.btn_remove.AutoSize = True
        Me.btn_remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_remove.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_remove.ForeColor = System.Drawing.Color.Green
        Me.btn_remove.Location = New System.Drawing.Point(36, 9)
        Me.btn_remove.Name = "btn_remove"
        Me.btn_remove.Size = New System.Drawing.Size(24, 16)
        Me.btn_remove.TabIndex = 3
        Me.btn_remove.Text = "－"
        Me.btn_remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_ReFresh
        '
        Me.btn_ReFresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_ReFresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ReFresh.Location = New System.Drawing.Point(176, 4)
        Me.btn_ReFresh.Name = "btn_ReFresh"
        Me.btn_ReFresh.Size = New System.Drawing.Size(26, 23)
        Me.btn_ReFresh.TabIndex = 4
        Me.btn_ReFresh.Text = "R"
        Me.btn_ReFresh.UseVisualStyleBackColor = False
        '
        'btn_edit
        '
        Me.btn_edit.AutoSize = True
        Me.btn_edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_edit.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_edit.ForeColor = System.Drawing.Color.Green
        Me.btn_edit.Location = New System.Drawing.Point(66, 8)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(24, 16)
        Me.btn_edit.TabIndex = 5
        Me.btn_edit.Text = "㊣"
        Me.btn_edit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Note5_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(230, 210)
        Me.Controls.Add(Me.btn_edit)
        Me.Controls.Add(Me.btn_remove)
        Me.Controls.Add(Me.btn_add)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.controlBar)
        Me.Controls.Add(Me.btn_ReFresh)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Note5_Main"
        Me.ShowInTaskbar = False
        Me.Text = "Note"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents controlBar As System.Windows.Forms.Label
    Friend WithEvents btn_close As System.Windows.Forms.Label
    Friend WithEvents btn_add As System.Windows.Forms.Label
    Friend WithEvents btn_remove As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_ReFresh As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Label
End Class
