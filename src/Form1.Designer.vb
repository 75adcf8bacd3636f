<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.遊戲說明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.說明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.D1 = New System.Windows.Forms.PictureBox
        Me.D2 = New System.Windows.Forms.PictureBox
        Me.D3 = New System.Windows.Forms.PictureBox
        Me.D4 = New System.Windows.Forms.PictureBox
        Me.C1 = New System.Windows.Forms.PictureBox
        Me.C2 = New System.Windows.Forms.PictureBox
        Me.C3 = New System.Windows.Forms.PictureBox
        Me.A1 = New System.Windows.Forms.PictureBox
        Me.A2 = New System.Windows.Forms.PictureBox
        Me.A3 = New System.Windows.Forms.PictureBox
        Me.B1 = New System.Windows.Forms.PictureBox
        Me.A4 = New System.Windows.Forms.PictureBox
        Me.B2 = New System.Windows.Forms.PictureBox
        Me.B3 = New System.Windows.Forms.PictureBox
        Me.B4 = New System.Windows.Forms.PictureBox
        Me.C4 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("文鼎火柴體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(440, 327)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 48)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "確定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Bauhaus 93", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(26, 327)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 49)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "stop"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Bauhaus 93", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(175, 327)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 48)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "paly music"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.遊戲說明ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(572, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '遊戲說明ToolStripMenuItem
        '
        Me.遊戲說明ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.說明ToolStripMenuItem})
        Me.遊戲說明ToolStripMenuItem.Name = "遊戲說明ToolStripMenuItem"
        Me.遊戲說明ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.遊戲說明ToolStripMenuItem.Text = "遊戲說明"
        '
        '說明ToolStripMenuItem
        '
        Me.說明ToolStripMenuItem.Name = "說明ToolStripMenuItem"
        Me.說明ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.說明ToolStripMenuItem.Text = "說明"
        '
        'D1
        '
        Me.D1.Image = Global.WindowsApplication1.My.Resources.Resources.D1
        Me.D1.Location = New System.Drawing.Point(273, 187)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(113, 107)
        Me.D1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.D1.TabIndex = 15
        Me.D1.TabStop = False
        Me.D1.Visible = False
        '
        'D2
        '
        Me.D2.Image = Global.WindowsApplication1.My.Resources.Resources.D2
        Me.D2.Location = New System.Drawing.Point(272, 187)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(113, 107)
        Me.D2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.D2.TabIndex = 14
        Me.D2.TabStop = False
        '
        'D3
        '
        Me.D3.Image = Global.WindowsApplication1.My.Resources.Resources.D3
        Me.D3.Location = New System.Drawing.Point(272, 187)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(113, 107)
        Me.D3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.D3.TabIndex = 13
        Me.D3.TabStop = False
        Me.D3.Visible = False
        '
        'D4
        '
        Me.D4.Image = Global.WindowsApplication1.My.Resources.Resources.D4
        Me.D4.Location = New System.Drawing.Point(272, 187)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(113, 107)
        Me.D4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.D4.TabIndex = 12
        Me.D4.TabStop = False
        Me.D4.Visible = False
        '
        'C1
        '
        Me.C1.Image = Global.WindowsApplication1.My.Resources.Resources.C1
        Me.C1.Location = New System.Drawing.Point(156, 187)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(117, 107)
        Me.C1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1.TabIndex = 8
        Me.C1.TabStop = False
        Me.C1.Visible = False
        '
        'C2
        '
        Me.C2.Image = Global.WindowsApplication1.My.Resources.Resources.C2
        Me.C2.Location = New System.Drawing.Point(158, 187)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(117, 106)
        Me.C2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C2.TabIndex = 9
        Me.C2.TabStop = False
        Me.C2.Visible = False
        '
        'C3
        '
        Me.C3.Image = Global.WindowsApplication1.My.Resources.Resources.C3
        Me.C3.Location = New System.Drawing.Point(158, 187)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(117, 107)
        Me.C3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C3.TabIndex = 10
        Me.C3.TabStop = False
        '
        'A1
        '
        Me.A1.Image = Global.WindowsApplication1.My.Resources.Resources.A1
        Me.A1.Location = New System.Drawing.Point(157, 73)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(117, 114)
        Me.A1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A1.TabIndex = 0
        Me.A1.TabStop = False
        '
        'A2
        '
        Me.A2.Image = Global.WindowsApplication1.My.Resources.Resources.A2
        Me.A2.Location = New System.Drawing.Point(158, 73)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(117, 114)
        Me.A2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A2.TabIndex = 1
        Me.A2.TabStop = False
        Me.A2.Visible = False
        '
        'A3
        '
        Me.A3.Image = Global.WindowsApplication1.My.Resources.Resources.A3
        Me.A3.Location = New System.Drawing.Point(158, 73)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(117, 114)
        Me.A3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A3.TabIndex = 2
        Me.A3.TabStop = False
        Me.A3.Visible = False
        '
        'B1
        '
        Me.B1.Image = Global.WindowsApplication1.My.Resources.Resources.B1
        Me.B1.Location = New System.Drawing.Point(272, 73)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(113, 114)
        Me.B1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.B1.TabIndex = 4
        Me.B1.TabStop = False
        Me.B1.Visible = False
        '
        'A4
        '
        Me.A4.Image = Global.WindowsApplication1.My.Resources.Resources.A4
        Me.A4.Location = New System.Drawing.Point(158, 73)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(117, 114)
        Me.A4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A4.TabIndex = 3
        Me.A4.TabStop = False
        Me.A4.Visible = False
        '
        'B2
        '
        Me.B2.Image = Global.WindowsApplication1.My.Resources.Resources.B2
        Me.B2.Location = New System.Drawing.Point(272, 73)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(113, 114)
        Me.B2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.B2.TabIndex = 5
        Me.B2.TabStop = False
        '
        'B3
        '
        Me.B3.Image = Global.WindowsApplication1.My.Resources.Resources.B3
        Me.B3.Location = New System.Drawing.Point(272, 73)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(113, 114)
        Me.B3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.B3.TabIndex = 6
        Me.B3.TabStop = False
        Me.B3.Visible = False
        '
        'B4
        '
        Me.B4.Image = Global.WindowsApplication1.My.Resources.Resources.B4
        Me.B4.Location = New System.Drawing.Point(272, 73)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(113, 114)
        Me.B4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.B4.TabIndex = 7
        Me.B4.TabStop = False
        Me.B4.Visible = False
        '
        'C4
        '
        Me.C4.Image = Global.WindowsApplication1.My.Resources.Resources.C4
        Me.C4.Location = New System.Drawing.Point(158, 186)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(117, 107)
        Me.C4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C4.TabIndex = 11
        Me.C4.TabStop = False
        Me.C4.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.rila
        Me.ClientSize = New System.Drawing.Size(572, 389)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.D1)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents A1 As System.Windows.Forms.PictureBox
    Friend WithEvents A2 As System.Windows.Forms.PictureBox
    Friend WithEvents A3 As System.Windows.Forms.PictureBox
    Friend WithEvents A4 As System.Windows.Forms.PictureBox
    Friend WithEvents B1 As System.Windows.Forms.PictureBox
    Friend WithEvents B2 As System.Windows.Forms.PictureBox
    Friend WithEvents B3 As System.Windows.Forms.PictureBox
    Friend WithEvents B4 As System.Windows.Forms.PictureBox
    Friend WithEvents C1 As System.Windows.Forms.PictureBox
    Friend WithEvents C2 As System.Windows.Forms.PictureBox
    Friend WithEvents C3 As System.Windows.Forms.PictureBox
    Friend WithEvents C4 As System.Windows.Forms.PictureBox
    Friend WithEvents D4 As System.Windows.Forms.PictureBox
    Friend WithEvents D3 As System.Windows.Forms.PictureBox
    Friend WithEvents D2 As System.Windows.Forms.PictureBox
    Friend WithEvents D1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 遊戲說明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 說明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
