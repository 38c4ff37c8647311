<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class effects
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.button_Open = New System.Windows.Forms.Button()
        Me.button_saveas = New System.Windows.Forms.Button()
        Me.button_Rotate = New System.Windows.Forms.Button()
        Me.Button_fliph = New System.Windows.Forms.Button()
        Me.Button_flipv = New System.Windows.Forms.Button()
        Me.Button_crop = New System.Windows.Forms.Button()
        Me.Button_resize = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox_Width = New System.Windows.Forms.TextBox()
        Me.TextBox_Height = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button_Open
        '
        Me.button_Open.Location = New System.Drawing.Point(158, 282)
        Me.button_Open.Name = "button_Open"
        Me.button_Open.Size = New System.Drawing.Size(75, 23)
        Me.button_Open.TabIndex = 1
        Me.button_Open.Text = "Open"
        Me.button_Open.UseVisualStyleBackColor = True
        '
        'button_saveas
        '
        Me.button_saveas.Location = New System.Drawing.Point(291, 282)
        Me.button_saveas.Name = "button_saveas"
        Me.button_saveas.Size = New System.Drawing.Size(75, 23)
        Me.button_saveas.TabIndex = 2
        Me.button_saveas.Text = "Save as"
        Me.button_saveas.UseVisualStyleBackColor = True
        '
        'button_Rotate
        '
        Me.button_Rotate.Location = New System.Drawing.Point(409, 282)
        Me.button_Rotate.Name = "button_Rotate"
        Me.button_Rotate.Size = New System.Drawing.Size(75, 23)
        Me.button_Rotate.TabIndex = 3
        Me.button_Rotate.Text = "rotate"
        Me.button_Rotate.UseVisualStyleBackColor = True
        '
        'Button_fliph
        '
        Me.Button_fliph.Location = New System.Drawing.Point(83, 326)
        Me.Button_fliph.Name = "Button_fliph"
        Me.Button_fliph.Size = New System.Drawing.Size(75, 23)
        Me.Button_fliph.TabIndex = 4
        Me.Button_fliph.Text = "flip h"
        Me.Button_fliph.UseVisualStyleBackColor = True
        '
        'Button_flipv
        '
        Me.Button_flipv.Location = New System.Drawing.Point(221, 326)
        Me.Button_flipv.Name = "Button_flipv"
        Me.Button_flipv.Size = New System.Drawing.Size(75, 23)
        Me.Button_flipv.TabIndex = 5
        Me.Button_flipv.Text = "flip v"
        Me.Button_flipv.UseVisualStyleBackColor = True
        '
        'Button_crop
        '
        Me.Button_crop.Location = New System.Drawing.Point(337, 326)
        Me.Button_crop.Name = "Button_crop"
        Me.Button_crop.Size = New System.Drawing.Size(75, 23)
        Me.Button_crop.TabIndex = 6
        Me.Button_crop.Text = "Crop"
        Me.Button_crop.UseVisualStyleBackColor = True
        '
        'Button_resize
        '
        Me.Button_resize.Location = New System.Drawing.Point(495, 326)
        Me.Button_resize.Name = "Button_resize"
        Me.Button_resize.Size = New System.Drawing.Size(75, 23)
        Me.Button_resize.TabIndex = 7
        Me.Button_resize.Text = "Resize"
        Me.Button_resize.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(64, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(542, 217)
        Me.Panel1.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(58, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(374, 160)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'TextBox_Width
        '
        Me.TextBox_Width.Location = New System.Drawing.Point(102, 367)
        Me.TextBox_Width.Name = "TextBox_Width"
        Me.TextBox_Width.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Width.TabIndex = 9
        Me.TextBox_Width.Text = "w"
        '
        'TextBox_Height
        '
        Me.TextBox_Height.Location = New System.Drawing.Point(362, 367)
        Me.TextBox_Height.Name = "TextBox_Height"
        Me.TextBox_Height.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Height.TabIndex = 10
        Me.TextBox_Height.Text = "h"
        '
        'effects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 432)
        Me.Controls.Add(Me.TextBox_Height)
        Me.Controls.Add(Me.TextBox_Width)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_resize)
        Me.Controls.Add(Me.Button_crop)
        Me.Controls.Add(Me.Button_flipv)
        Me.Controls.Add(Me.Button_fliph)
        Me.Controls.Add(Me.button_Rotate)
        Me.Controls.Add(Me.button_saveas)
        Me.Controls.Add(Me.button_Open)
        Me.Name = "effects"
        Me.Text = "Effects"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents button_Open As System.Windows.Forms.Button
    Friend WithEvents button_saveas As System.Windows.Forms.Button
    Friend WithEvents button_Rotate As System.Windows.Forms.Button
    Friend WithEvents Button_fliph As System.Windows.Forms.Button
    Friend WithEvents Button_flipv As System.Windows.Forms.Button
    Friend WithEvents Button_crop As System.Windows.Forms.Button
    Friend WithEvents Button_resize As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Width As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Height As System.Windows.Forms.TextBox

End Class
