<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qoran_setting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.verse_Label = New System.Windows.Forms.Label
        Me.verse_font_Button = New System.Windows.Forms.Button
        Me.verse_color_Button = New System.Windows.Forms.Button
        Me.trans_Label = New System.Windows.Forms.Label
        Me.trans_font_Button = New System.Windows.Forms.Button
        Me.trans_color_Button = New System.Windows.Forms.Button
        Me.num_Label = New System.Windows.Forms.Label
        Me.num_font_Button = New System.Windows.Forms.Button
        Me.num_color_Button = New System.Windows.Forms.Button
        Me.page_color_Button = New System.Windows.Forms.Button
        Me.close_Button = New System.Windows.Forms.Button
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.SuspendLayout()
        '
        'verse_Label
        '
        Me.verse_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.verse_Label.Location = New System.Drawing.Point(170, 12)
        Me.verse_Label.Name = "verse_Label"
        Me.verse_Label.Size = New System.Drawing.Size(270, 40)
        Me.verse_Label.TabIndex = 0
        Me.verse_Label.Tag = "11"
        Me.verse_Label.Text = "بِسْمِ اللَّهِ الرَّحْمَٰنِ الرَّحِيمِ"
        Me.verse_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verse_font_Button
        '
        Me.verse_font_Button.Location = New System.Drawing.Point(88, 18)
        Me.verse_font_Button.Name = "verse_font_Button"
        Me.verse_font_Button.Size = New System.Drawing.Size(76, 28)
        Me.verse_font_Button.TabIndex = 1
        Me.verse_font_Button.Tag = "11"
        Me.verse_font_Button.Text = "قلم آیات"
        Me.verse_font_Button.UseVisualStyleBackColor = True
        '
        'verse_color_Button
        '
        Me.verse_color_Button.Location = New System.Drawing.Point(6, 18)
        Me.verse_color_Button.Name = "verse_color_Button"
        Me.verse_color_Button.Size = New System.Drawing.Size(76, 28)
        Me.verse_color_Button.TabIndex = 2
        Me.verse_color_Button.Tag = "20"
        Me.verse_color_Button.Text = "رنگ آیات"
        Me.verse_color_Button.UseVisualStyleBackColor = True
        '
        'trans_Label
        '
        Me.trans_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.trans_Label.Location = New System.Drawing.Point(170, 58)
        Me.trans_Label.Name = "trans_Label"
        Me.trans_Label.Size = New System.Drawing.Size(270, 40)
        Me.trans_Label.TabIndex = 3
        Me.trans_Label.Tag = "14"
        Me.trans_Label.Text = "به نام خداوند بخشنده مهربان"
        Me.trans_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trans_font_Button
        '
        Me.trans_font_Button.Location = New System.Drawing.Point(88, 64)
        Me.trans_font_Button.Name = "trans_font_Button"
        Me.trans_font_Button.Size = New System.Drawing.Size(76, 28)
        Me.trans_font_Button.TabIndex = 4
        Me.trans_font_Button.Tag = "14"
        Me.trans_font_Button.Text = "قلم ترجمه"
        Me.trans_font_Button.UseVisualStyleBackColor = True
        '
        'trans_color_Button
        '
        Me.trans_color_Button.Location = New System.Drawing.Point(6, 64)
        Me.trans_color_Button.Name = "trans_color_Button"
        Me.trans_color_Button.Size = New System.Drawing.Size(76, 28)
        Me.trans_color_Button.TabIndex = 5
        Me.trans_color_Button.Tag = "21"
        Me.trans_color_Button.Text = "رنگ ترجمه"
        Me.trans_color_Button.UseVisualStyleBackColor = True
        '
        'num_Label
        '
        Me.num_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.num_Label.Location = New System.Drawing.Point(170, 104)
        Me.num_Label.Name = "num_Label"
        Me.num_Label.Size = New System.Drawing.Size(270, 40)
        Me.num_Label.TabIndex = 6
        Me.num_Label.Tag = "17"
        Me.num_Label.Text = "﴿1﴾"
        Me.num_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'num_font_Button
        '
        Me.num_font_Button.Location = New System.Drawing.Point(88, 110)
        Me.num_font_Button.Name = "num_font_Button"
        Me.num_font_Button.Size = New System.Drawing.Size(76, 28)
        Me.num_font_Button.TabIndex = 7
        Me.num_font_Button.Tag = "17"
        Me.num_font_Button.Text = "قلم شماره"
        Me.num_font_Button.UseVisualStyleBackColor = True
        '
        'num_color_Button
        '
        Me.num_color_Button.Location = New System.Drawing.Point(6, 110)
        Me.num_color_Button.Name = "num_color_Button"
        Me.num_color_Button.Size = New System.Drawing.Size(76, 28)
        Me.num_color_Button.TabIndex = 8
        Me.num_color_Button.Tag = "22"
        Me.num_color_Button.Text = "رنگ شماره"
        Me.num_color_Button.UseVisualStyleBackColor = True
        '
        'page_color_Button
        '
        Me.page_color_Button.Location = New System.Drawing.Point(316, 156)
        Me.page_color_Button.Name = "page_color_Button"
        Me.page_color_Button.Size = New System.Drawing.Size(124, 28)
        Me.page_color_Button.TabIndex = 9
        Me.page_color_Button.Tag = "24"
        Me.page_color_Button.Text = "رنگ زمینه صفحه"
        Me.page_color_Button.UseVisualStyleBackColor = True
        '
        'close_Button
        '
        Me.close_Button.Location = New System.Drawing.Point(6, 156)
        Me.close_Button.Name = "close_Button"
        Me.close_Button.Size = New System.Drawing.Size(76, 28)
        Me.close_Button.TabIndex = 10
        Me.close_Button.Text = "بستن"
        Me.close_Button.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        Me.FontDialog1.FontMustExist = True
        '
        'qoran_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(446, 192)
        Me.Controls.Add(Me.close_Button)
        Me.Controls.Add(Me.page_color_Button)
        Me.Controls.Add(Me.num_color_Button)
        Me.Controls.Add(Me.num_font_Button)
        Me.Controls.Add(Me.num_Label)
        Me.Controls.Add(Me.trans_color_Button)
        Me.Controls.Add(Me.trans_font_Button)
        Me.Controls.Add(Me.trans_Label)
        Me.Controls.Add(Me.verse_color_Button)
        Me.Controls.Add(Me.verse_font_Button)
        Me.Controls.Add(Me.verse_Label)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "qoran_setting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تنظیمات نمایش قرآن"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents verse_Label As System.Windows.Forms.Label
    Friend WithEvents verse_font_Button As System.Windows.Forms.Button
    Friend WithEvents verse_color_Button As System.Windows.Forms.Button
    Friend WithEvents trans_Label As System.Windows.Forms.Label
    Friend WithEvents trans_font_Button As System.Windows.Forms.Button
    Friend WithEvents trans_color_Button As System.Windows.Forms.Button
    Friend WithEvents num_Label As System.Windows.Forms.Label
    Friend WithEvents num_font_Button As System.Windows.Forms.Button
    Friend WithEvents num_color_Button As System.Windows.Forms.Button
    Friend WithEvents page_color_Button As System.Windows.Forms.Button
    Friend WithEvents close_Button As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
