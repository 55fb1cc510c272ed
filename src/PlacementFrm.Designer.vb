<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlacementFrm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlacementFrm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.gbShortcuts = New System.Windows.Forms.GroupBox()
        Me.tbInstallationNotify2 = New System.Windows.Forms.TextBox()
        Me.cbCreateGroup = New System.Windows.Forms.CheckBox()
        Me.cbAutostart = New System.Windows.Forms.CheckBox()
        Me.cbShortcutOnDesktop = New System.Windows.Forms.CheckBox()
        Me.gbPlacements = New System.Windows.Forms.GroupBox()
        Me.tbInstallationNotify = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnStepBack = New System.Windows.Forms.Button()
        Me.btnNextStep = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.gbShortcuts.SuspendLayout()
        Me.gbPlacements.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnStepBack)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnNextStep)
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
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbShortcuts)
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbPlacements)
        Me.SplitContainer2.Size = New System.Drawing.Size(476, 351)
        Me.SplitContainer2.SplitterDistance = 144
        Me.SplitContainer2.TabIndex = 0
        '
        'gbShortcuts
        '
        Me.gbShortcuts.Controls.Add(Me.tbInstallationNotify2)
        Me.gbShortcuts.Controls.Add(Me.cbCreateGroup)
        Me.gbShortcuts.Controls.Add(Me.cbAutostart)
        Me.gbShortcuts.Controls.Add(Me.cbShortcutOnDesktop)
        Me.gbShortcuts.Location = New System.Drawing.Point(3, 141)
        Me.gbShortcuts.Name = "gbShortcuts"
        Me.gbShortcuts.Size = New System.Drawing.Size(316, 201)
        Me.gbShortcuts.TabIndex = 1
        Me.gbShortcuts.TabStop = False
        Me.gbShortcuts.Text = "Создание ярлыков"
        '
        'tbInstallationNotify2
        '
        Me.tbInstallationNotify2.BackColor = System.Drawing.Color.White
        Me.tbInstallationNotify2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbInstallationNotify2.ForeColor = System.Drawing.Color.Black
        Me.tbInstallationNotify2.Location = New System.Drawing.Point(4, 82)
        Me.tbInstallationNotify2.Multiline = True
        Me.tbInstallationNotify2.Name = "tbInstallationNotify2"
        Me.tbInstallationNotify2.ReadOnly = True
        Me.tbInstallationNotify2.Size = New System.Drawing.Size(304, 58)
        Me.tbInstallationNotify2.TabIndex = 3
        Me.tbInstallationNotify2.Text = "Примечание: для создания ярлыков на рабочих столах пользователей не используйте " & _
            "bbinstall.exe. Используейте стандартный способ создания ярлыков на запуск приложений с сете" & _
            "вых ресурсов."
        '
        'cbCreateGroup
        '
        Me.cbCreateGroup.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbCreateGroup.Checked = True
        Me.cbCreateGroup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCreateGroup.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cbCreateGroup.FlatAppearance.BorderSize = 0
        Me.cbCreateGroup.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.cbCreateGroup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cbCreateGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cbCreateGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbCreateGroup.Image = CType(resources.GetObject("cbCreateGroup.Image"), System.Drawing.Image)
        Me.cbCreateGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbCreateGroup.Location = New System.Drawing.Point(4, 52)
        Me.cbCreateGroup.Name = "cbCreateGroup"
        Me.cbCreateGroup.Size = New System.Drawing.Size(304, 23)
        Me.cbCreateGroup.TabIndex = 2
        Me.cbCreateGroup.Text = "Создать программную группу в меню ""Пуск"""
        Me.cbCreateGroup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCreateGroup.UseVisualStyleBackColor = False
        '
        'cbAutostart
        '
        Me.cbAutostart.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbAutostart.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cbAutostart.FlatAppearance.BorderSize = 0
        Me.cbAutostart.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.cbAutostart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cbAutostart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cbAutostart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAutostart.Image = CType(resources.GetObject("cbAutostart.Image"), System.Drawing.Image)
        Me.cbAutostart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbAutostart.Location = New System.Drawing.Point(4, 81)
        Me.cbAutostart.Name = "cbAutostart"
        Me.cbAutostart.Size = New System.Drawing.Size(270, 15)
        Me.cbAutostart.TabIndex = 1
        Me.cbAutostart.Text = "Запускать Систему при старте сервера"
        Me.cbAutostart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbAutostart.UseVisualStyleBackColor = False
        Me.cbAutostart.Visible = False
        '
        'cbShortcutOnDesktop
        '
        Me.cbShortcutOnDesktop.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbShortcutOnDesktop.Checked = True
        Me.cbShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbShortcutOnDesktop.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cbShortcutOnDesktop.FlatAppearance.BorderSize = 0
        Me.cbShortcutOnDesktop.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.cbShortcutOnDesktop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cbShortcutOnDesktop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cbShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbShortcutOnDesktop.Image = CType(resources.GetObject("cbShortcutOnDesktop.Image"), System.Drawing.Image)
        Me.cbShortcutOnDesktop.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbShortcutOnDesktop.Location = New System.Drawing.Point(4, 19)
        Me.cbShortcutOnDesktop.Name = "cbShortcutOnDesktop"
        Me.cbShortcutOnDesktop.Size = New System.Drawing.Size(293, 27)
        Me.cbShortcutOnDesktop.TabIndex = 0
        Me.cbShortcutOnDesktop.Text = "Создать ярлык на Рабочем столе сервера"
        Me.cbShortcutOnDesktop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbShortcutOnDesktop.UseVisualStyleBackColor = False
        '
        'gbPlacements
        '
        Me.gbPlacements.Controls.Add(Me.tbInstallationNotify)
        Me.gbPlacements.Controls.Add(Me.btnBrowse)
        Me.gbPlacements.Controls.Add(Me.TextBox1)
        Me.gbPlacements.Location = New System.Drawing.Point(3, 3)
        Me.gbPlacements.Name = "gbPlacements"
        Me.gbPlacements.Size = New System.Drawing.Size(316, 132)
        Me.gbPlacements.TabIndex = 0
        Me.gbPlacements.TabStop = False
        Me.gbPlacements.Text = "Каталог установки системы bb workspace"
        '
        'tbInstallationNotify
        '
        Me.tbInstallationNotify.BackColor = System.Drawing.Color.White
        Me.tbInstallationNotify.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbInstallationNotify.ForeColor = System.Drawing.Color.Black
        Me.tbInstallationNotify.Location = New System.Drawing.Point(6, 56)
        Me.tbInstallationNotify.Multiline = True
        Me.tbInstallationNotify.Name = "tbInstallationNotify"
        Me.tbInstallationNotify.ReadOnly = True
        Me.tbInstallationNotify.Size = New System.Drawing.Size(304, 70)
        Me.tbInstallationNotify.TabIndex = 2
        Me.tbInstallationNotify.Text = resources.GetString("tbInstallationNotify.Text")
        '
        'btnBrowse
        '
        Me.btnBrowse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBrowse.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBrowse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBrowse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnBrowse.Image = CType(resources.GetObject("btnBrowse.Image"), System.Drawing.Image)
        Me.btnBrowse.Location = New System.Drawing.Point(219, 16)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(91, 25)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Обзор"
        Me.btnBrowse.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(207, 20)
        Me.TextBox1.TabIndex = 0
        '
        'btnStepBack
        '
        Me.btnStepBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnStepBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStepBack.FlatAppearance.BorderSize = 0
        Me.btnStepBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStepBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnStepBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStepBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStepBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnStepBack.Image = CType(resources.GetObject("btnStepBack.Image"), System.Drawing.Image)
        Me.btnStepBack.Location = New System.Drawing.Point(237, 11)
        Me.btnStepBack.Name = "btnStepBack"
        Me.btnStepBack.Size = New System.Drawing.Size(111, 29)
        Me.btnStepBack.TabIndex = 2
        Me.btnStepBack.Text = "Назад"
        Me.btnStepBack.UseVisualStyleBackColor = False
        '
        'btnNextStep
        '
        Me.btnNextStep.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNextStep.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnNextStep.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnNextStep.FlatAppearance.BorderSize = 0
        Me.btnNextStep.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnNextStep.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnNextStep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNextStep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnNextStep.Image = CType(resources.GetObject("btnNextStep.Image"), System.Drawing.Image)
        Me.btnNextStep.Location = New System.Drawing.Point(354, 11)
        Me.btnNextStep.Name = "btnNextStep"
        Me.btnNextStep.Size = New System.Drawing.Size(111, 29)
        Me.btnNextStep.TabIndex = 1
        Me.btnNextStep.Text = "Далее"
        Me.btnNextStep.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(12, 11)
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
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PlacementFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 408)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PlacementFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Помощник установки системы bb workspace"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.gbShortcuts.ResumeLayout(False)
        Me.gbShortcuts.PerformLayout()
        Me.gbPlacements.ResumeLayout(False)
        Me.gbPlacements.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnNextStep As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnStepBack As System.Windows.Forms.Button
    Friend WithEvents gbPlacements As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tbInstallationNotify As System.Windows.Forms.TextBox
    Friend WithEvents gbShortcuts As System.Windows.Forms.GroupBox
    Friend WithEvents cbAutostart As System.Windows.Forms.CheckBox
    Friend WithEvents cbShortcutOnDesktop As System.Windows.Forms.CheckBox
    Friend WithEvents tbInstallationNotify2 As System.Windows.Forms.TextBox
    Friend WithEvents cbCreateGroup As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
