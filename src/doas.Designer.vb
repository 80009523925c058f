<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doas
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
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.DoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Hadi1 = New belvivel.hadi1
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.DoaTableAdapter = New belvivel.hadi1TableAdapters.doaTableAdapter
        CType(Me.DoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hadi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.DoaBindingSource
        Me.ListBox1.DisplayMember = "title"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ListBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(404, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(180, 361)
        Me.ListBox1.TabIndex = 0
        '
        'DoaBindingSource
        '
        Me.DoaBindingSource.DataMember = "doa"
        Me.DoaBindingSource.DataSource = Me.Hadi1
        '
        'Hadi1
        '
        Me.Hadi1.DataSetName = "hadi1"
        Me.Hadi1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DoaBindingSource, "doa_text", True))
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(404, 361)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'DoaTableAdapter
        '
        Me.DoaTableAdapter.ClearBeforeFill = True
        '
        'doas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "doas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ادعیه"
        CType(Me.DoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hadi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DoaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Hadi1 As belvivel.hadi1
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents DoaTableAdapter As belvivel.hadi1TableAdapters.doaTableAdapter
End Class
