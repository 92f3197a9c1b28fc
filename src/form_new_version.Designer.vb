<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_new_version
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
        Dim menu_telrovex As System.Windows.Forms.ToolStripMenuItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_new_version))
        Me.menu_telrovex_about = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_telrovex_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a = New System.Windows.Forms.Panel
        Me.panel_bg_form_b = New System.Windows.Forms.Panel
        Me.panel_bg_version_a = New System.Windows.Forms.Panel
        Me.panel_bg_version_b = New System.Windows.Forms.Panel
        Me.txt_6 = New System.Windows.Forms.Label
        Me.url_file = New System.Windows.Forms.TextBox
        Me.but_download = New System.Windows.Forms.Button
        Me.txt_5 = New System.Windows.Forms.Label
        Me.txt_4 = New System.Windows.Forms.Label
        Me.txt_3 = New System.Windows.Forms.Label
        Me.txt_2 = New System.Windows.Forms.Label
        Me.txt_1 = New System.Windows.Forms.Label
        Me.pic_hr = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.MenuStrip
        Me.save_file = New System.Windows.Forms.SaveFileDialog
        menu_telrovex = New System.Windows.Forms.ToolStripMenuItem
        Me.panel_bg_form_a.SuspendLayout()
        Me.panel_bg_form_b.SuspendLayout()
        Me.panel_bg_version_a.SuspendLayout()
        Me.panel_bg_version_b.SuspendLayout()
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'menu_telrovex
        '
        menu_telrovex.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        menu_telrovex.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        menu_telrovex.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_telrovex_about, Me.menu_telrovex_exit})
        menu_telrovex.ForeColor = System.Drawing.Color.White
        menu_telrovex.Name = "menu_telrovex"
        menu_telrovex.Size = New System.Drawing.Size(64, 20)
        menu_telrovex.Text = "TELROVEX!"
        '
        'menu_telrovex_about
        '
        Me.menu_telrovex_about.Name = "menu_telrovex_about"
        Me.menu_telrovex_about.Size = New System.Drawing.Size(128, 22)
        Me.menu_telrovex_about.Text = "About"
        '
        'menu_telrovex_exit
        '
        Me.menu_telrovex_exit.Name = "menu_telrovex_exit"
        Me.menu_telrovex_exit.Size = New System.Drawing.Size(128, 22)
        Me.menu_telrovex_exit.Text = "Close"
        '
        'panel_bg_form_a
        '
        Me.panel_bg_form_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_form_a.Controls.Add(Me.panel_bg_form_b)
        Me.panel_bg_form_a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_bg_form_a.Location = New System.Drawing.Point(0, 0)
        Me.panel_bg_form_a.Name = "panel_bg_form_a"
        Me.panel_bg_form_a.Size = New System.Drawing.Size(490, 271)
        Me.panel_bg_form_a.TabIndex = 0
        '
        'panel_bg_form_b
        '
        Me.panel_bg_form_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.panel_bg_form_b.BackgroundImage = CType(resources.GetObject("panel_bg_form_b.BackgroundImage"), System.Drawing.Image)
        Me.panel_bg_form_b.Controls.Add(Me.panel_bg_version_a)
        Me.panel_bg_form_b.Controls.Add(Me.pic_hr)
        Me.panel_bg_form_b.Controls.Add(Me.menu)
        Me.panel_bg_form_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_form_b.Name = "panel_bg_form_b"
        Me.panel_bg_form_b.Size = New System.Drawing.Size(480, 259)
        Me.panel_bg_form_b.TabIndex = 13
        '
        'panel_bg_version_a
        '
        Me.panel_bg_version_a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.panel_bg_version_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panel_bg_version_a.Controls.Add(Me.panel_bg_version_b)
        Me.panel_bg_version_a.Location = New System.Drawing.Point(7, 36)
        Me.panel_bg_version_a.Name = "panel_bg_version_a"
        Me.panel_bg_version_a.Size = New System.Drawing.Size(466, 216)
        Me.panel_bg_version_a.TabIndex = 14
        '
        'panel_bg_version_b
        '
        Me.panel_bg_version_b.BackColor = System.Drawing.Color.White
        Me.panel_bg_version_b.Controls.Add(Me.txt_6)
        Me.panel_bg_version_b.Controls.Add(Me.url_file)
        Me.panel_bg_version_b.Controls.Add(Me.but_download)
        Me.panel_bg_version_b.Controls.Add(Me.txt_5)
        Me.panel_bg_version_b.Controls.Add(Me.txt_4)
        Me.panel_bg_version_b.Controls.Add(Me.txt_3)
        Me.panel_bg_version_b.Controls.Add(Me.txt_2)
        Me.panel_bg_version_b.Controls.Add(Me.txt_1)
        Me.panel_bg_version_b.Location = New System.Drawing.Point(5, 6)
        Me.panel_bg_version_b.Name = "panel_bg_version_b"
        Me.panel_bg_version_b.Size = New System.Drawing.Size(456, 205)
        Me.panel_bg_version_b.TabIndex = 0
        '
        'txt_6
        '
        Me.txt_6.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt_6.Location = New System.Drawing.Point(40, 75)
        Me.txt_6.Name = "txt_6"
        Me.txt_6.Size = New System.Drawing.Size(382, 16)
        Me.txt_6.TabIndex = 27
        Me.txt_6.Text = "<...>"
        Me.txt_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_6.Visible = False
        '
        'url_file
        '
        Me.url_file.Location = New System.Drawing.Point(75, 182)
        Me.url_file.Name = "url_file"
        Me.url_file.Size = New System.Drawing.Size(300, 18)
        Me.url_file.TabIndex = 26
        Me.url_file.Text = "http://ftp.downloads.example/setup.exe"
        Me.url_file.Visible = False
        '
        'but_download
        '
        Me.but_download.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.but_download.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.but_download.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but_download.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_download.Font = New System.Drawing.Font("Lucida Console", 15.0!, System.Drawing.FontStyle.Bold)
        Me.but_download.ForeColor = System.Drawing.Color.Black
        Me.but_download.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.but_download.Location = New System.Drawing.Point(75, 135)
        Me.but_download.MinimumSize = New System.Drawing.Size(110, 19)
        Me.but_download.Name = "but_download"
        Me.but_download.Size = New System.Drawing.Size(300, 41)
        Me.but_download.TabIndex = 25
        Me.but_download.Text = "DOWNLOAD NEW VERSION"
        Me.but_download.UseVisualStyleBackColor = False
        '
        'txt_5
        '
        Me.txt_5.Location = New System.Drawing.Point(87, 105)
        Me.txt_5.Name = "txt_5"
        Me.txt_5.Size = New System.Drawing.Size(278, 11)
        Me.txt_5.TabIndex = 4
        Me.txt_5.Text = "and then run instalator of new version."
        Me.txt_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_4
        '
        Me.txt_4.AutoSize = True
        Me.txt_4.Location = New System.Drawing.Point(105, 94)
        Me.txt_4.Name = "txt_4"
        Me.txt_4.Size = New System.Drawing.Size(243, 11)
        Me.txt_4.TabIndex = 3
        Me.txt_4.Text = "After download, turn off the TELROVEX!"
        '
        'txt_3
        '
        Me.txt_3.AutoSize = True
        Me.txt_3.Location = New System.Drawing.Point(105, 64)
        Me.txt_3.Name = "txt_3"
        Me.txt_3.Size = New System.Drawing.Size(243, 11)
        Me.txt_3.TabIndex = 2
        Me.txt_3.Text = "Tour version can work incorrectly."
        '
        'txt_2
        '
        Me.txt_2.AutoSize = True
        Me.txt_2.Location = New System.Drawing.Point(105, 53)
        Me.txt_2.Name = "txt_2"
        Me.txt_2.Size = New System.Drawing.Size(250, 11)
        Me.txt_2.TabIndex = 1
        Me.txt_2.Text = "We recomend to install new version."
        '
        'txt_1
        '
        Me.txt_1.AutoSize = True
        Me.txt_1.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt_1.Location = New System.Drawing.Point(40, 10)
        Me.txt_1.Name = "txt_1"
        Me.txt_1.Size = New System.Drawing.Size(382, 16)
        Me.txt_1.TabIndex = 0
        Me.txt_1.Text = "Now available new version of TELROVEX!"
        '
        'pic_hr
        '
        Me.pic_hr.BackgroundImage = CType(resources.GetObject("pic_hr.BackgroundImage"), System.Drawing.Image)
        Me.pic_hr.Dock = System.Windows.Forms.DockStyle.Top
        Me.pic_hr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pic_hr.Location = New System.Drawing.Point(0, 24)
        Me.pic_hr.Name = "pic_hr"
        Me.pic_hr.Size = New System.Drawing.Size(480, 6)
        Me.pic_hr.TabIndex = 13
        Me.pic_hr.TabStop = False
        '
        'menu
        '
        Me.menu.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.menu.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {menu_telrovex})
        Me.menu.Location = New System.Drawing.Point(0, 0)
        Me.menu.Name = "menu"
        Me.menu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu.Size = New System.Drawing.Size(480, 24)
        Me.menu.TabIndex = 12
        Me.menu.Text = "TELROVEX!"
        '
        'save_file
        '
        Me.save_file.FileName = "TELROVEX_install"
        '
        'form_new_version
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(490, 271)
        Me.Controls.Add(Me.panel_bg_form_a)
        Me.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(498, 305)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(498, 305)
        Me.Name = "form_new_version"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TELROVEX!"
        Me.TopMost = True
        Me.panel_bg_form_a.ResumeLayout(False)
        Me.panel_bg_form_b.ResumeLayout(False)
        Me.panel_bg_form_b.PerformLayout()
        Me.panel_bg_version_a.ResumeLayout(False)
        Me.panel_bg_version_b.ResumeLayout(False)
        Me.panel_bg_version_b.PerformLayout()
        CType(Me.pic_hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu.ResumeLayout(False)
        Me.menu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_bg_form_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_form_b As System.Windows.Forms.Panel
    Friend WithEvents menu As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_telrovex_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_telrovex_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pic_hr As System.Windows.Forms.PictureBox
    Friend WithEvents panel_bg_version_a As System.Windows.Forms.Panel
    Friend WithEvents panel_bg_version_b As System.Windows.Forms.Panel
    Friend WithEvents txt_5 As System.Windows.Forms.Label
    Friend WithEvents txt_4 As System.Windows.Forms.Label
    Friend WithEvents txt_3 As System.Windows.Forms.Label
    Friend WithEvents txt_2 As System.Windows.Forms.Label
    Friend WithEvents txt_1 As System.Windows.Forms.Label
    Friend WithEvents but_download As System.Windows.Forms.Button
    Friend WithEvents url_file As System.Windows.Forms.TextBox
    Friend WithEvents save_file As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txt_6 As System.Windows.Forms.Label
End Class
