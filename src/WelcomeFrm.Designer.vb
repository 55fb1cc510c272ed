<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WelcomeFrm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelcomeFrm))
        Me.btnPrerequres = New System.Windows.Forms.Button
        Me.btnInstall = New System.Windows.Forms.Button
        Me.btnLearn = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnSite = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblVersion = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrerequres
        '
        Me.btnPrerequres.FlatAppearance.BorderSize = 0
        Me.btnPrerequres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrerequres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrerequres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnPrerequres.Image = My.Resources.Resources._12button_default
        Me.btnPrerequres.Location = New System.Drawing.Point(291, 146)
        Me.btnPrerequres.Name = "btnPrerequres"
        Me.btnPrerequres.Size = New System.Drawing.Size(173, 31)
        Me.btnPrerequres.TabIndex = 1
        Me.btnPrerequres.Text = "Системные требования"
        Me.btnPrerequres.UseVisualStyleBackColor = True
        '
        'btnInstall
        '
        Me.btnInstall.FlatAppearance.BorderSize = 0
        Me.btnInstall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall.Image = My.Resources.Resources._12button_default
        Me.btnInstall.Location = New System.Drawing.Point(291, 334)
        Me.btnInstall.Name = "btnInstall"
        Me.btnInstall.Size = New System.Drawing.Size(173, 31)
        Me.btnInstall.TabIndex = 2
        Me.btnInstall.Text = "Поехали!"
        Me.btnInstall.UseVisualStyleBackColor = True
        '
        'btnLearn
        '
        Me.btnLearn.FlatAppearance.BorderSize = 0
        Me.btnLearn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLearn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLearn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnLearn.Image = My.Resources.Resources._12button_default
        Me.btnLearn.Location = New System.Drawing.Point(57, 12)
        Me.btnLearn.Name = "btnLearn"
        Me.btnLearn.Size = New System.Drawing.Size(173, 31)
        Me.btnLearn.TabIndex = 3
        Me.btnLearn.Tag = ""
        Me.btnLearn.Text = "Обучение"
        Me.btnLearn.UseVisualStyleBackColor = True
        Me.btnLearn.Visible = False
        '
        'btnHelp
        '
        Me.btnHelp.FlatAppearance.BorderSize = 0
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnHelp.Image = My.Resources.Resources._12button_default
        Me.btnHelp.Location = New System.Drawing.Point(291, 183)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(173, 31)
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Tag = "http://www.vendor.example/files/help.exe"
        Me.btnHelp.Text = "Загрузить файл помощи"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnSite
        '
        Me.btnSite.FlatAppearance.BorderSize = 0
        Me.btnSite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnSite.Image = My.Resources.Resources._12button_default
        Me.btnSite.Location = New System.Drawing.Point(291, 109)
        Me.btnSite.Name = "btnSite"
        Me.btnSite.Size = New System.Drawing.Size(173, 31)
        Me.btnSite.TabIndex = 5
        Me.btnSite.Tag = "http://vendor.example/products.php"
        Me.btnSite.Text = "О системе lornerex workspace"
        Me.btnSite.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._12pic
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(286, 409)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblVersion.Location = New System.Drawing.Point(202, 386)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(50, 13)
        Me.lblVersion.TabIndex = 9
        Me.lblVersion.Text = "Сборка: "
        '
        'WelcomeFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(476, 408)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.btnSite)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnLearn)
        Me.Controls.Add(Me.btnInstall)
        Me.Controls.Add(Me.btnPrerequres)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WelcomeFrm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Помощник установки системы lornerex workspace"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrerequres As System.Windows.Forms.Button
    Friend WithEvents btnInstall As System.Windows.Forms.Button
    Friend WithEvents btnLearn As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnSite As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label

End Class
