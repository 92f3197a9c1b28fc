<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_about
    Inherits System.Windows.Forms.Form

    'form 重写 dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_about))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.panel_bg_info_a = New System.Windows.Forms.Panel
        Me.panel_bg_info_b = New System.Windows.Forms.Panel
        Me.Copyright = New System.Windows.Forms.Label
        Me.Version = New System.Windows.Forms.Label
        Me.txt_status = New System.Windows.Forms.Label
        Me.info_url_www = New System.Windows.Forms.Label
        Me.txt_url_www = New System.Windows.Forms.Label
        Me.txt_channel = New System.Windows.Forms.Label
        Me.txt_slogan = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_bg_info_a.SuspendLayout()
        Me.panel_bg_info_b.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(92, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(322, 110)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'panel_bg_info_a
        '
        Me.panel_bg_info_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_info_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_info_a.Controls.Add(Me.panel_bg_info_b)
        Me.panel_bg_info_a.Cursor = System.Windows.Forms.Cursors.Default
        Me.panel_bg_info_a.Location = New System.Drawing.Point(12, 218)
        Me.panel_bg_info_a.MaximumSize = New System.Drawing.Size(473, 73)
        Me.panel_bg_info_a.MinimumSize = New System.Drawing.Size(473, 73)
        Me.panel_bg_info_a.Name = "panel_bg_info_a"
        Me.panel_bg_info_a.Size = New System.Drawing.Size(473, 73)
        Me.panel_bg_info_a.TabIndex = 21
        '
        'panel_bg_info_b
        '
        Me.panel_bg_info_b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_bg_info_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_info_b.Controls.Add(Me.Copyright)
        Me.panel_bg_info_b.Controls.Add(Me.Version)
        Me.panel_bg_info_b.Controls.Add(Me.txt_status)
        Me.panel_bg_info_b.Controls.Add(Me.info_url_www)
        Me.panel_bg_info_b.Controls.Add(Me.txt_url_www)
        Me.panel_bg_info_b.Controls.Add(Me.txt_channel)
        Me.panel_bg_info_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_info_b.Name = "panel_bg_info_b"
        Me.panel_bg_info_b.Size = New System.Drawing.Size(463, 61)
        Me.panel_bg_info_b.TabIndex = 0
        '
        'Copyright
        '
        Me.Copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.ForeColor = System.Drawing.Color.Black
        Me.Copyright.Location = New System.Drawing.Point(160, 25)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(289, 14)
        Me.Copyright.TabIndex = 12
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.Black
        Me.Version.Location = New System.Drawing.Point(162, 5)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(287, 14)
        Me.Version.TabIndex = 11
        Me.Version.Text = "{0}.{1:0}.{2}.{3}"
        '
        'txt_status
        '
        Me.txt_status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_status.AutoSize = True
        Me.txt_status.BackColor = System.Drawing.Color.Transparent
        Me.txt_status.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_status.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt_status.Location = New System.Drawing.Point(75, 4)
        Me.txt_status.Name = "txt_status"
        Me.txt_status.Size = New System.Drawing.Size(79, 14)
        Me.txt_status.TabIndex = 10
        Me.txt_status.Text = "VERSION:"
        '
        'info_url_www
        '
        Me.info_url_www.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info_url_www.BackColor = System.Drawing.Color.Transparent
        Me.info_url_www.Cursor = System.Windows.Forms.Cursors.Hand
        Me.info_url_www.Font = New System.Drawing.Font("Lucida Console", 9.0!)
        Me.info_url_www.ForeColor = System.Drawing.Color.Black
        Me.info_url_www.Location = New System.Drawing.Point(162, 46)
        Me.info_url_www.Name = "info_url_www"
        Me.info_url_www.Size = New System.Drawing.Size(288, 12)
        Me.info_url_www.TabIndex = 9
        Me.info_url_www.Text = "http://radiotuner.example"
        Me.info_url_www.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_url_www
        '
        Me.txt_url_www.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_url_www.AutoSize = True
        Me.txt_url_www.BackColor = System.Drawing.Color.Transparent
        Me.txt_url_www.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_url_www.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_url_www.Location = New System.Drawing.Point(111, 44)
        Me.txt_url_www.Name = "txt_url_www"
        Me.txt_url_www.Size = New System.Drawing.Size(43, 14)
        Me.txt_url_www.TabIndex = 5
        Me.txt_url_www.Text = "WWW:"
        '
        'txt_channel
        '
        Me.txt_channel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_channel.AutoSize = True
        Me.txt_channel.BackColor = System.Drawing.Color.Transparent
        Me.txt_channel.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txt_channel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.txt_channel.Location = New System.Drawing.Point(57, 25)
        Me.txt_channel.Name = "txt_channel"
        Me.txt_channel.Size = New System.Drawing.Size(97, 14)
        Me.txt_channel.TabIndex = 1
        Me.txt_channel.Text = "COPYRIGHT:"
        '
        'txt_slogan
        '
        Me.txt_slogan.AutoSize = True
        Me.txt_slogan.BackColor = System.Drawing.Color.Transparent
        Me.txt_slogan.Font = New System.Drawing.Font("Lucida Console", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt_slogan.ForeColor = System.Drawing.Color.Black
        Me.txt_slogan.Location = New System.Drawing.Point(68, 155)
        Me.txt_slogan.Name = "txt_slogan"
        Me.txt_slogan.Size = New System.Drawing.Size(376, 32)
        Me.txt_slogan.TabIndex = 22
        Me.txt_slogan.Text = "FREE INTERNET TUNER"
        '
        'form_about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_slogan)
        Me.Controls.Add(Me.panel_bg_info_a)
        Me.Controls.Add(Me.PictureBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "form_about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_bg_info_a.ResumeLayout(False)
        Me.panel_bg_info_b.ResumeLayout(False)
        Me.panel_bg_info_b.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents panel_bg_info_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_info_b As System.Windows.Forms.Panel
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents txt_status As System.Windows.Forms.Label
    Friend WithEvents info_url_www As System.Windows.Forms.Label
    Friend WithEvents txt_url_www As System.Windows.Forms.Label
    Friend WithEvents txt_channel As System.Windows.Forms.Label
    Friend WithEvents txt_slogan As System.Windows.Forms.Label
End Class
