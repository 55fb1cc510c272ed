<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FunctionalLimitationsFrm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FunctionalLimitationsFrm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.gbFunctionalLimitation = New System.Windows.Forms.GroupBox
        Me.lblInstallMode2 = New System.Windows.Forms.Label
        Me.lblInstallMode1 = New System.Windows.Forms.Label
        Me.tbLicLimitation = New System.Windows.Forms.TextBox
        Me.btnBrowseLicense = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RBFull = New System.Windows.Forms.RadioButton
        Me.RBTrial = New System.Windows.Forms.RadioButton
        Me.btnInstall = New System.Windows.Forms.Button
        Me.btnStepBack = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.gbFunctionalLimitation.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnInstall)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnStepBack)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnExit)
        Me.SplitContainer1.Size = New System.Drawing.Size(476, 408)
        Me.SplitContainer1.SplitterDistance = 351
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackgroundImage = CType(resources.GetObject("SplitContainer2.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer2.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbFunctionalLimitation)
        Me.SplitContainer2.Size = New System.Drawing.Size(476, 351)
        Me.SplitContainer2.SplitterDistance = 144
        Me.SplitContainer2.TabIndex = 0
        '
        'gbFunctionalLimitation
        '
        Me.gbFunctionalLimitation.BackColor = System.Drawing.Color.White
        Me.gbFunctionalLimitation.Controls.Add(Me.lblInstallMode2)
        Me.gbFunctionalLimitation.Controls.Add(Me.lblInstallMode1)
        Me.gbFunctionalLimitation.Controls.Add(Me.tbLicLimitation)
        Me.gbFunctionalLimitation.Controls.Add(Me.btnBrowseLicense)
        Me.gbFunctionalLimitation.Controls.Add(Me.TextBox1)
        Me.gbFunctionalLimitation.Controls.Add(Me.RBFull)
        Me.gbFunctionalLimitation.Controls.Add(Me.RBTrial)
        Me.gbFunctionalLimitation.Location = New System.Drawing.Point(3, 3)
        Me.gbFunctionalLimitation.Name = "gbFunctionalLimitation"
        Me.gbFunctionalLimitation.Size = New System.Drawing.Size(316, 339)
        Me.gbFunctionalLimitation.TabIndex = 0
        Me.gbFunctionalLimitation.TabStop = False
        Me.gbFunctionalLimitation.Text = "Вариант установки программы"
        '
        'lblInstallMode2
        '
        Me.lblInstallMode2.AutoSize = True
        Me.lblInstallMode2.Location = New System.Drawing.Point(36, 49)
        Me.lblInstallMode2.Name = "lblInstallMode2"
        Me.lblInstallMode2.Size = New System.Drawing.Size(203, 13)
        Me.lblInstallMode2.TabIndex = 6
        Me.lblInstallMode2.Text = "Полнофункциональный режим работы"
        '
        'lblInstallMode1
        '
        Me.lblInstallMode1.AutoSize = True
        Me.lblInstallMode1.BackColor = System.Drawing.Color.Transparent
        Me.lblInstallMode1.Location = New System.Drawing.Point(36, 25)
        Me.lblInstallMode1.Name = "lblInstallMode1"
        Me.lblInstallMode1.Size = New System.Drawing.Size(246, 13)
        Me.lblInstallMode1.TabIndex = 5
        Me.lblInstallMode1.Text = "Режим использования 5 бесплатных лицензий"
        '
        'tbLicLimitation
        '
        Me.tbLicLimitation.BackColor = System.Drawing.Color.White
        Me.tbLicLimitation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbLicLimitation.Font = New System.Drawing.Font("Microsoft Tai Le", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tbLicLimitation.Location = New System.Drawing.Point(6, 129)
        Me.tbLicLimitation.Multiline = True
        Me.tbLicLimitation.Name = "tbLicLimitation"
        Me.tbLicLimitation.ReadOnly = True
        Me.tbLicLimitation.Size = New System.Drawing.Size(304, 204)
        Me.tbLicLimitation.TabIndex = 4
        Me.tbLicLimitation.Text = resources.GetString("tbLicLimitation.Text")
        '
        'btnBrowseLicense
        '
        Me.btnBrowseLicense.Enabled = False
        Me.btnBrowseLicense.FlatAppearance.BorderSize = 0
        Me.btnBrowseLicense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBrowseLicense.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnBrowseLicense.Image = CType(resources.GetObject("btnBrowseLicense.Image"), System.Drawing.Image)
        Me.btnBrowseLicense.Location = New System.Drawing.Point(6, 95)
        Me.btnBrowseLicense.Name = "btnBrowseLicense"
        Me.btnBrowseLicense.Size = New System.Drawing.Size(302, 29)
        Me.btnBrowseLicense.TabIndex = 3
        Me.btnBrowseLicense.Text = "Указать расположение файла-лицензии"
        Me.btnBrowseLicense.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(6, 74)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(304, 20)
        Me.TextBox1.TabIndex = 2
        '
        'RBFull
        '
        Me.RBFull.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBFull.BackColor = System.Drawing.Color.Transparent
        Me.RBFull.FlatAppearance.BorderSize = 0
        Me.RBFull.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBFull.Image = CType(resources.GetObject("RBFull.Image"), System.Drawing.Image)
        Me.RBFull.Location = New System.Drawing.Point(12, 46)
        Me.RBFull.Name = "RBFull"
        Me.RBFull.Size = New System.Drawing.Size(18, 18)
        Me.RBFull.TabIndex = 1
        Me.RBFull.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBFull.UseVisualStyleBackColor = False
        '
        'RBTrial
        '
        Me.RBTrial.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBTrial.BackColor = System.Drawing.Color.Transparent
        Me.RBTrial.Checked = True
        Me.RBTrial.FlatAppearance.BorderSize = 0
        Me.RBTrial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBTrial.Image = CType(resources.GetObject("RBTrial.Image"), System.Drawing.Image)
        Me.RBTrial.Location = New System.Drawing.Point(12, 22)
        Me.RBTrial.Name = "RBTrial"
        Me.RBTrial.Size = New System.Drawing.Size(18, 18)
        Me.RBTrial.TabIndex = 0
        Me.RBTrial.TabStop = True
        Me.RBTrial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBTrial.UseVisualStyleBackColor = False
        '
        'btnInstall
        '
        Me.btnInstall.FlatAppearance.BorderSize = 0
        Me.btnInstall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall.Image = CType(resources.GetObject("btnInstall.Image"), System.Drawing.Image)
        Me.btnInstall.Location = New System.Drawing.Point(351, 14)
        Me.btnInstall.Name = "btnInstall"
        Me.btnInstall.Size = New System.Drawing.Size(111, 29)
        Me.btnInstall.TabIndex = 3
        Me.btnInstall.Text = "Установить"
        Me.btnInstall.UseVisualStyleBackColor = False
        '
        'btnStepBack
        '
        Me.btnStepBack.BackgroundImage = CType(resources.GetObject("btnStepBack.BackgroundImage"), System.Drawing.Image)
        Me.btnStepBack.FlatAppearance.BorderSize = 0
        Me.btnStepBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStepBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStepBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnStepBack.Location = New System.Drawing.Point(234, 14)
        Me.btnStepBack.Name = "btnStepBack"
        Me.btnStepBack.Size = New System.Drawing.Size(111, 29)
        Me.btnStepBack.TabIndex = 2
        Me.btnStepBack.Text = "Назад"
        Me.btnStepBack.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(10, 14)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(111, 29)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "Выход"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'FunctionalLimitationsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 408)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FunctionalLimitationsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Помощник установки системы bb workspace"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.gbFunctionalLimitation.ResumeLayout(False)
        Me.gbFunctionalLimitation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnStepBack As System.Windows.Forms.Button
    Friend WithEvents gbFunctionalLimitation As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnInstall As System.Windows.Forms.Button
    Friend WithEvents btnBrowseLicense As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RBFull As System.Windows.Forms.RadioButton
    Friend WithEvents RBTrial As System.Windows.Forms.RadioButton
    Friend WithEvents tbLicLimitation As System.Windows.Forms.TextBox
    Friend WithEvents lblInstallMode1 As System.Windows.Forms.Label
    Friend WithEvents lblInstallMode2 As System.Windows.Forms.Label
End Class
