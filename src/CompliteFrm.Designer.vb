<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompliteFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompliteFrm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.lblRunUpdater = New System.Windows.Forms.TextBox
        Me.CBCheckUpdate = New System.Windows.Forms.CheckBox
        Me.lblStartApp = New System.Windows.Forms.Label
        Me.lblOpenHelpFile = New System.Windows.Forms.Label
        Me.lblPurgeTempFiles = New System.Windows.Forms.TextBox
        Me.CBDeleteBakDB = New System.Windows.Forms.CheckBox
        Me.CBOpenHelp = New System.Windows.Forms.CheckBox
        Me.CBRun = New System.Windows.Forms.CheckBox
        Me.tbComplite = New System.Windows.Forms.TextBox
        Me.btnComplite = New System.Windows.Forms.Button
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnComplite)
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
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblRunUpdater)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CBCheckUpdate)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblStartApp)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblOpenHelpFile)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblPurgeTempFiles)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CBDeleteBakDB)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CBOpenHelp)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CBRun)
        Me.SplitContainer2.Panel2.Controls.Add(Me.tbComplite)
        Me.SplitContainer2.Size = New System.Drawing.Size(476, 351)
        Me.SplitContainer2.SplitterDistance = 144
        Me.SplitContainer2.TabIndex = 0
        '
        'lblRunUpdater
        '
        Me.lblRunUpdater.BackColor = System.Drawing.Color.White
        Me.lblRunUpdater.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblRunUpdater.Location = New System.Drawing.Point(48, 238)
        Me.lblRunUpdater.Multiline = True
        Me.lblRunUpdater.Name = "lblRunUpdater"
        Me.lblRunUpdater.ReadOnly = True
        Me.lblRunUpdater.ShortcutsEnabled = False
        Me.lblRunUpdater.Size = New System.Drawing.Size(265, 32)
        Me.lblRunUpdater.TabIndex = 11
        Me.lblRunUpdater.Text = "Запустить Центр управления и проверить наличие обновлений для  bb workspace"
        Me.lblRunUpdater.Visible = False
        '
        'CBCheckUpdate
        '
        Me.CBCheckUpdate.Appearance = System.Windows.Forms.Appearance.Button
        Me.CBCheckUpdate.BackColor = System.Drawing.Color.Transparent
        Me.CBCheckUpdate.FlatAppearance.BorderSize = 0
        Me.CBCheckUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBCheckUpdate.Image = CType(resources.GetObject("CBCheckUpdate.Image"), System.Drawing.Image)
        Me.CBCheckUpdate.Location = New System.Drawing.Point(15, 238)
        Me.CBCheckUpdate.Name = "CBCheckUpdate"
        Me.CBCheckUpdate.Size = New System.Drawing.Size(21, 21)
        Me.CBCheckUpdate.TabIndex = 10
        Me.CBCheckUpdate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CBCheckUpdate.UseVisualStyleBackColor = False
        Me.CBCheckUpdate.Visible = False
        '
        'lblStartApp
        '
        Me.lblStartApp.AutoSize = True
        Me.lblStartApp.Location = New System.Drawing.Point(47, 124)
        Me.lblStartApp.Name = "lblStartApp"
        Me.lblStartApp.Size = New System.Drawing.Size(129, 13)
        Me.lblStartApp.TabIndex = 9
        Me.lblStartApp.Text = "Запустить bb workspace"
        '
        'lblOpenHelpFile
        '
        Me.lblOpenHelpFile.AutoSize = True
        Me.lblOpenHelpFile.Location = New System.Drawing.Point(47, 158)
        Me.lblOpenHelpFile.Name = "lblOpenHelpFile"
        Me.lblOpenHelpFile.Size = New System.Drawing.Size(125, 13)
        Me.lblOpenHelpFile.TabIndex = 8
        Me.lblOpenHelpFile.Text = "Открыть файл справки"
        '
        'lblPurgeTempFiles
        '
        Me.lblPurgeTempFiles.BackColor = System.Drawing.Color.White
        Me.lblPurgeTempFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPurgeTempFiles.Location = New System.Drawing.Point(48, 194)
        Me.lblPurgeTempFiles.Multiline = True
        Me.lblPurgeTempFiles.Name = "lblPurgeTempFiles"
        Me.lblPurgeTempFiles.ReadOnly = True
        Me.lblPurgeTempFiles.ShortcutsEnabled = False
        Me.lblPurgeTempFiles.Size = New System.Drawing.Size(265, 38)
        Me.lblPurgeTempFiles.TabIndex = 7
        Me.lblPurgeTempFiles.Text = "Удалить временные файлы (резервные копии баз данных bb workspace)"
        '
        'CBDeleteBakDB
        '
        Me.CBDeleteBakDB.Appearance = System.Windows.Forms.Appearance.Button
        Me.CBDeleteBakDB.BackColor = System.Drawing.Color.Transparent
        Me.CBDeleteBakDB.Checked = True
        Me.CBDeleteBakDB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBDeleteBakDB.FlatAppearance.BorderSize = 0
        Me.CBDeleteBakDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBDeleteBakDB.Image = CType(resources.GetObject("CBDeleteBakDB.Image"), System.Drawing.Image)
        Me.CBDeleteBakDB.Location = New System.Drawing.Point(15, 194)
        Me.CBDeleteBakDB.Name = "CBDeleteBakDB"
        Me.CBDeleteBakDB.Size = New System.Drawing.Size(21, 21)
        Me.CBDeleteBakDB.TabIndex = 6
        Me.CBDeleteBakDB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CBDeleteBakDB.UseVisualStyleBackColor = False
        '
        'CBOpenHelp
        '
        Me.CBOpenHelp.Appearance = System.Windows.Forms.Appearance.Button
        Me.CBOpenHelp.BackColor = System.Drawing.Color.Transparent
        Me.CBOpenHelp.FlatAppearance.BorderSize = 0
        Me.CBOpenHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBOpenHelp.Image = CType(resources.GetObject("CBOpenHelp.Image"), System.Drawing.Image)
        Me.CBOpenHelp.Location = New System.Drawing.Point(15, 154)
        Me.CBOpenHelp.Name = "CBOpenHelp"
        Me.CBOpenHelp.Size = New System.Drawing.Size(21, 21)
        Me.CBOpenHelp.TabIndex = 5
        Me.CBOpenHelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBOpenHelp.UseVisualStyleBackColor = False
        '
        'CBRun
        '
        Me.CBRun.Appearance = System.Windows.Forms.Appearance.Button
        Me.CBRun.BackColor = System.Drawing.Color.Transparent
        Me.CBRun.Checked = True
        Me.CBRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBRun.FlatAppearance.BorderSize = 0
        Me.CBRun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBRun.Image = CType(resources.GetObject("CBRun.Image"), System.Drawing.Image)
        Me.CBRun.Location = New System.Drawing.Point(15, 120)
        Me.CBRun.Name = "CBRun"
        Me.CBRun.Size = New System.Drawing.Size(21, 21)
        Me.CBRun.TabIndex = 4
        Me.CBRun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBRun.UseVisualStyleBackColor = False
        '
        'tbComplite
        '
        Me.tbComplite.BackColor = System.Drawing.Color.White
        Me.tbComplite.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbComplite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tbComplite.Location = New System.Drawing.Point(15, 9)
        Me.tbComplite.Multiline = True
        Me.tbComplite.Name = "tbComplite"
        Me.tbComplite.ReadOnly = True
        Me.tbComplite.Size = New System.Drawing.Size(298, 87)
        Me.tbComplite.TabIndex = 3
        Me.tbComplite.Text = "Установка Системы эффективного управления bb workspace успешно завершена." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Спасибо за Ваш выбо" & _
            "р!"
        Me.tbComplite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnComplite
        '
        Me.btnComplite.FlatAppearance.BorderSize = 0
        Me.btnComplite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnComplite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnComplite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnComplite.Image = CType(resources.GetObject("btnComplite.Image"), System.Drawing.Image)
        Me.btnComplite.Location = New System.Drawing.Point(353, 12)
        Me.btnComplite.Name = "btnComplite"
        Me.btnComplite.Size = New System.Drawing.Size(111, 29)
        Me.btnComplite.TabIndex = 0
        Me.btnComplite.Text = "Готово"
        Me.btnComplite.UseVisualStyleBackColor = False
        '
        'CompliteFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 408)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CompliteFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Помощник установки системы bb workspace"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnComplite As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents tbComplite As System.Windows.Forms.TextBox
    Friend WithEvents CBDeleteBakDB As System.Windows.Forms.CheckBox
    Friend WithEvents CBOpenHelp As System.Windows.Forms.CheckBox
    Friend WithEvents CBRun As System.Windows.Forms.CheckBox
    Friend WithEvents lblStartApp As System.Windows.Forms.Label
    Friend WithEvents lblOpenHelpFile As System.Windows.Forms.Label
    Friend WithEvents lblPurgeTempFiles As System.Windows.Forms.TextBox
    Friend WithEvents lblRunUpdater As System.Windows.Forms.TextBox
    Friend WithEvents CBCheckUpdate As System.Windows.Forms.CheckBox
End Class
