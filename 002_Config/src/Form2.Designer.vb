<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.pic_Colour = New System.Windows.Forms.PictureBox
        Me.txt_B = New System.Windows.Forms.TextBox
        Me.txt_G = New System.Windows.Forms.TextBox
        Me.txt_R = New System.Windows.Forms.TextBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.sld_Control = New System.Windows.Forms.TrackBar
        Me.sld_Control2 = New System.Windows.Forms.TrackBar
        Me.sld_Control3 = New System.Windows.Forms.TrackBar
        CType(Me.pic_Colour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sld_Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sld_Control2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sld_Control3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic_Colour
        '
        Me.pic_Colour.BackColor = System.Drawing.SystemColors.Control
        Me.pic_Colour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Colour.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic_Colour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pic_Colour.Location = New System.Drawing.Point(3, 6)
        Me.pic_Colour.Name = "pic_Colour"
        Me.pic_Colour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pic_Colour.Size = New System.Drawing.Size(286, 47)
        Me.pic_Colour.TabIndex = 3
        Me.pic_Colour.TabStop = False
        '
        'txt_B
        '
        Me.txt_B.AcceptsReturn = True
        Me.txt_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_B.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_B.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_B.Location = New System.Drawing.Point(7, 130)
        Me.txt_B.MaxLength = 0
        Me.txt_B.Name = "txt_B"
        Me.txt_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_B.Size = New System.Drawing.Size(49, 21)
        Me.txt_B.TabIndex = 14
        Me.txt_B.Text = "0"
        Me.txt_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_G
        '
        Me.txt_G.AcceptsReturn = True
        Me.txt_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt_G.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_G.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_G.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_G.Location = New System.Drawing.Point(7, 95)
        Me.txt_G.MaxLength = 0
        Me.txt_G.Name = "txt_G"
        Me.txt_G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_G.Size = New System.Drawing.Size(49, 21)
        Me.txt_G.TabIndex = 13
        Me.txt_G.Text = "0"
        Me.txt_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_R
        '
        Me.txt_R.AcceptsReturn = True
        Me.txt_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt_R.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_R.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_R.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_R.Location = New System.Drawing.Point(7, 61)
        Me.txt_R.MaxLength = 0
        Me.txt_R.Name = "txt_R"
        Me.txt_R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_R.Size = New System.Drawing.Size(49, 21)
        Me.txt_R.TabIndex = 12
        Me.txt_R.Text = "0"
        Me.txt_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.Transparent
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(217, 175)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(63, 21)
        Me.Command2.TabIndex = 19
        Me.Command2.Text = "Cancel"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.Transparent
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(153, 175)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(58, 21)
        Me.Command1.TabIndex = 18
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'sld_Control
        '
        Me.sld_Control.Location = New System.Drawing.Point(62, 61)
        Me.sld_Control.Maximum = 255
        Me.sld_Control.Name = "sld_Control"
        Me.sld_Control.Size = New System.Drawing.Size(218, 40)
        Me.sld_Control.TabIndex = 20
        Me.sld_Control.TickFrequency = 255
        '
        'sld_Control2
        '
        Me.sld_Control2.Location = New System.Drawing.Point(62, 95)
        Me.sld_Control2.Maximum = 255
        Me.sld_Control2.Name = "sld_Control2"
        Me.sld_Control2.Size = New System.Drawing.Size(218, 40)
        Me.sld_Control2.TabIndex = 21
        Me.sld_Control2.TickFrequency = 255
        '
        'sld_Control3
        '
        Me.sld_Control3.Location = New System.Drawing.Point(62, 130)
        Me.sld_Control3.Maximum = 255
        Me.sld_Control3.Name = "sld_Control3"
        Me.sld_Control3.Size = New System.Drawing.Size(218, 40)
        Me.sld_Control3.TabIndex = 22
        Me.sld_Control3.TickFrequency = 255
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 201)
        Me.Controls.Add(Me.sld_Control3)
        Me.Controls.Add(Me.sld_Control2)
        Me.Controls.Add(Me.sld_Control)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.txt_B)
        Me.Controls.Add(Me.txt_G)
        Me.Controls.Add(Me.txt_R)
        Me.Controls.Add(Me.pic_Colour)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "Colour Picker"
        CType(Me.pic_Colour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sld_Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sld_Control2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sld_Control3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents pic_Colour As System.Windows.Forms.PictureBox
    Public WithEvents txt_B As System.Windows.Forms.TextBox
    Public WithEvents txt_G As System.Windows.Forms.TextBox
    Public WithEvents txt_R As System.Windows.Forms.TextBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents sld_Control As System.Windows.Forms.TrackBar
    Friend WithEvents sld_Control2 As System.Windows.Forms.TrackBar
    Friend WithEvents sld_Control3 As System.Windows.Forms.TrackBar
End Class
