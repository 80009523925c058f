<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cal_setting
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.C_DeferentOghatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro1 = New belvivel.cyvoro1
        Me.Button1 = New System.Windows.Forms.Button
        Me.C_DeferentOghatTableAdapter = New belvivel.cyvoro1TableAdapters.c_DeferentOghatTableAdapter
        CType(Me.C_DeferentOghatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(190, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "شهر فعلی:"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 18)
        Me.Label2.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.C_DeferentOghatBindingSource
        Me.ListBox1.DisplayMember = "city_name"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(12, 42)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(236, 172)
        Me.ListBox1.TabIndex = 2
        Me.ListBox1.ValueMember = "ID"
        '
        'C_DeferentOghatBindingSource
        '
        Me.C_DeferentOghatBindingSource.DataMember = "c_DeferentOghat"
        Me.C_DeferentOghatBindingSource.DataSource = Me.Cyvoro1
        '
        'Cyvoro1
        '
        Me.Cyvoro1.DataSetName = "cyvoro1"
        Me.Cyvoro1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 28)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "ذخیره"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'C_DeferentOghatTableAdapter
        '
        Me.C_DeferentOghatTableAdapter.ClearBeforeFill = True
        '
        'cal_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(260, 264)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "cal_setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات اوقات شرعی"
        CType(Me.C_DeferentOghatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents C_DeferentOghatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro1 As belvivel.cyvoro1
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents C_DeferentOghatTableAdapter As belvivel.cyvoro1TableAdapters.c_DeferentOghatTableAdapter
End Class
