<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLManageFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SQLManageFrm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.gbArchiveDB = New System.Windows.Forms.GroupBox()
        Me.tbArchiveDBs = New System.Windows.Forms.TextBox()
        Me.gbSQLAccess = New System.Windows.Forms.GroupBox()
        Me.lblSqlUserAccountInfo = New System.Windows.Forms.Label()
        Me.lblInstanceName = New System.Windows.Forms.Label()
        Me.tbInstanceName = New System.Windows.Forms.TextBox()
        Me.lblSqlUserName = New System.Windows.Forms.Label()
        Me.tbSqlUserName = New System.Windows.Forms.TextBox()
        Me.lblSqlAccountPassword = New System.Windows.Forms.Label()
        Me.tbSqlAccountPassword = New System.Windows.Forms.TextBox()
        Me.lblOperDBName = New System.Windows.Forms.Label()
        Me.tbOperDBName = New System.Windows.Forms.TextBox()
        Me.btnStepBack = New System.Windows.Forms.Button()
        Me.btnNextStep = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.gbArchiveDB.SuspendLayout()
        Me.gbSQLAccess.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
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
        Me.SplitContainer2.Panel1.BackgroundImage = CType(resources.GetObject("SplitContainer2.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer2.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbArchiveDB)
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbSQLAccess)
        Me.SplitContainer2.Size = New System.Drawing.Size(476, 351)
        Me.SplitContainer2.SplitterDistance = 144
        Me.SplitContainer2.TabIndex = 0
        '
        'gbSQLAccess
        '
        Me.gbSQLAccess.Controls.Add(Me.lblSqlUserAccountInfo)
        Me.gbSQLAccess.Controls.Add(Me.lblInstanceName)
        Me.gbSQLAccess.Controls.Add(Me.tbInstanceName)
        Me.gbSQLAccess.Controls.Add(Me.lblSqlUserName)
        Me.gbSQLAccess.Controls.Add(Me.tbSqlUserName)
        Me.gbSQLAccess.Controls.Add(Me.lblSqlAccountPassword)
        Me.gbSQLAccess.Controls.Add(Me.tbSqlAccountPassword)
        Me.gbSQLAccess.Controls.Add(Me.lblOperDBName)
        Me.gbSQLAccess.Controls.Add(Me.tbOperDBName)
        Me.gbSQLAccess.Location = New System.Drawing.Point(3, 3)
        Me.gbSQLAccess.Name = "gbSQLAccess"
        Me.gbSQLAccess.Size = New System.Drawing.Size(316, 200)
        Me.gbSQLAccess.TabIndex = 0
        Me.gbSQLAccess.TabStop = False
        Me.gbSQLAccess.Text = "Подключение к SQL Server"
        '
        'lblSqlUserAccountInfo
        '
        Me.lblSqlUserAccountInfo.Location = New System.Drawing.Point(6, 16)
        Me.lblSqlUserAccountInfo.Name = "lblSqlUserAccountInfo"
        Me.lblSqlUserAccountInfo.Size = New System.Drawing.Size(304, 42)
        Me.lblSqlUserAccountInfo.Text = "Укажите экземпляр SQL Server и учётную запись SQL Server с правом восстановления баз данных."
        '
        'lblInstanceName
        '
        Me.lblInstanceName.Location = New System.Drawing.Point(6, 64)
        Me.lblInstanceName.Name = "lblInstanceName"
        Me.lblInstanceName.Size = New System.Drawing.Size(140, 20)
        Me.lblInstanceName.Text = "Экземпляр SQL Server:"
        '
        'tbInstanceName
        '
        Me.tbInstanceName.Location = New System.Drawing.Point(150, 61)
        Me.tbInstanceName.Name = "tbInstanceName"
        Me.tbInstanceName.Size = New System.Drawing.Size(160, 20)
        Me.tbInstanceName.TabIndex = 0
        '
        'lblSqlUserName
        '
        Me.lblSqlUserName.Location = New System.Drawing.Point(6, 98)
        Me.lblSqlUserName.Name = "lblSqlUserName"
        Me.lblSqlUserName.Size = New System.Drawing.Size(140, 20)
        Me.lblSqlUserName.Text = "Имя пользователя:"
        '
        'tbSqlUserName
        '
        Me.tbSqlUserName.Location = New System.Drawing.Point(150, 95)
        Me.tbSqlUserName.Name = "tbSqlUserName"
        Me.tbSqlUserName.Size = New System.Drawing.Size(160, 20)
        Me.tbSqlUserName.TabIndex = 1
        '
        'lblSqlAccountPassword
        '
        Me.lblSqlAccountPassword.Location = New System.Drawing.Point(6, 132)
        Me.lblSqlAccountPassword.Name = "lblSqlAccountPassword"
        Me.lblSqlAccountPassword.Size = New System.Drawing.Size(140, 20)
        Me.lblSqlAccountPassword.Text = "Пароль:"
        '
        'tbSqlAccountPassword
        '
        Me.tbSqlAccountPassword.Location = New System.Drawing.Point(150, 129)
        Me.tbSqlAccountPassword.Name = "tbSqlAccountPassword"
        Me.tbSqlAccountPassword.Size = New System.Drawing.Size(160, 20)
        Me.tbSqlAccountPassword.TabIndex = 2
        Me.tbSqlAccountPassword.UseSystemPasswordChar = True
        '
        'lblOperDBName
        '
        Me.lblOperDBName.Location = New System.Drawing.Point(6, 166)
        Me.lblOperDBName.Name = "lblOperDBName"
        Me.lblOperDBName.Size = New System.Drawing.Size(140, 20)
        Me.lblOperDBName.Text = "Оперативная база данных:"
        '
        'tbOperDBName
        '
        Me.tbOperDBName.Location = New System.Drawing.Point(150, 163)
        Me.tbOperDBName.Name = "tbOperDBName"
        Me.tbOperDBName.Size = New System.Drawing.Size(160, 20)
        Me.tbOperDBName.TabIndex = 3
        '
        'gbArchiveDB
        '
        Me.gbArchiveDB.Controls.Add(Me.tbArchiveDBs)
        Me.gbArchiveDB.Location = New System.Drawing.Point(3, 209)
        Me.gbArchiveDB.Name = "gbArchiveDB"
        Me.gbArchiveDB.Size = New System.Drawing.Size(316, 133)
        Me.gbArchiveDB.TabIndex = 1
        Me.gbArchiveDB.TabStop = False
        Me.gbArchiveDB.Text = "Архивные базы данных (по одной в строке, до 14)"
        '
        'tbArchiveDBs
        '
        Me.tbArchiveDBs.AcceptsReturn = True
        Me.tbArchiveDBs.Location = New System.Drawing.Point(6, 19)
        Me.tbArchiveDBs.Multiline = True
        Me.tbArchiveDBs.Name = "tbArchiveDBs"
        Me.tbArchiveDBs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbArchiveDBs.Size = New System.Drawing.Size(304, 106)
        Me.tbArchiveDBs.TabIndex = 0
        '
        'btnStepBack
        '
        Me.btnStepBack.FlatAppearance.BorderSize = 0
        Me.btnStepBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStepBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStepBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnStepBack.Image = CType(resources.GetObject("btnStepBack.Image"), System.Drawing.Image)
        Me.btnStepBack.Location = New System.Drawing.Point(237, 11)
        Me.btnStepBack.Name = "btnStepBack"
        Me.btnStepBack.Size = New System.Drawing.Size(111, 29)
        Me.btnStepBack.TabIndex = 2
        Me.btnStepBack.Text = "Назад"
        '
        'btnNextStep
        '
        Me.btnNextStep.FlatAppearance.BorderSize = 0
        Me.btnNextStep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNextStep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnNextStep.Image = CType(resources.GetObject("btnNextStep.Image"), System.Drawing.Image)
        Me.btnNextStep.Location = New System.Drawing.Point(354, 11)
        Me.btnNextStep.Name = "btnNextStep"
        Me.btnNextStep.Size = New System.Drawing.Size(111, 29)
        Me.btnNextStep.TabIndex = 1
        Me.btnNextStep.Text = "Далее"
        '
        'btnExit
        '
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(12, 11)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(111, 29)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "Выход"
        '
        'SQLManageFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 408)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SQLManageFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Помощник установки системы bb workspace"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.gbArchiveDB.ResumeLayout(False)
        Me.gbArchiveDB.PerformLayout()
        Me.gbSQLAccess.ResumeLayout(False)
        Me.gbSQLAccess.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents gbSQLAccess As System.Windows.Forms.GroupBox
    Friend WithEvents lblSqlUserAccountInfo As System.Windows.Forms.Label
    Friend WithEvents lblInstanceName As System.Windows.Forms.Label
    Friend WithEvents tbInstanceName As System.Windows.Forms.TextBox
    Friend WithEvents lblSqlUserName As System.Windows.Forms.Label
    Friend WithEvents tbSqlUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblSqlAccountPassword As System.Windows.Forms.Label
    Friend WithEvents tbSqlAccountPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblOperDBName As System.Windows.Forms.Label
    Friend WithEvents tbOperDBName As System.Windows.Forms.TextBox
    Friend WithEvents gbArchiveDB As System.Windows.Forms.GroupBox
    Friend WithEvents tbArchiveDBs As System.Windows.Forms.TextBox
    Friend WithEvents btnStepBack As System.Windows.Forms.Button
    Friend WithEvents btnNextStep As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
