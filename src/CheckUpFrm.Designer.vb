<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckUpFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckUpFrm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.btnInstall_Sql2014 = New System.Windows.Forms.Button()
        Me.btnInstall_Sql2008 = New System.Windows.Forms.Button()
        Me.btnInstall_Sql2005 = New System.Windows.Forms.Button()
        Me.btnInstall_Sql2012 = New System.Windows.Forms.Button()
        Me.btnInstall_FW = New System.Windows.Forms.Button()
        Me.btnInstall_SqlMS = New System.Windows.Forms.Button()
        Me.gbCheckUpComponents = New System.Windows.Forms.GroupBox()
        Me.PictureBoxSqlMS = New System.Windows.Forms.PictureBox()
        Me.LinkLabelSqlMS = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxFW = New System.Windows.Forms.PictureBox()
        Me.LinkFW = New System.Windows.Forms.LinkLabel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.tbNeedSQL = New System.Windows.Forms.TextBox()
        Me.PictureBoxSql2014 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSql2012 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSql2008 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelSql2014 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSql2012 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSql2008 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxSql2005 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelSql2005 = New System.Windows.Forms.LinkLabel()
        Me.btnStepBack = New System.Windows.Forms.Button()
        Me.btnNextStep = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.gbCheckUpComponents.SuspendLayout()
        CType(Me.PictureBoxSqlMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSql2014, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSql2012, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSql2008, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSql2005, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Size = New System.Drawing.Size(476, 417)
        Me.SplitContainer1.SplitterDistance = 360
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnInstall_Sql2014)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnInstall_Sql2008)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnInstall_Sql2005)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnInstall_Sql2012)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnInstall_FW)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnInstall_SqlMS)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbCheckUpComponents)
        Me.SplitContainer2.Size = New System.Drawing.Size(476, 360)
        Me.SplitContainer2.SplitterDistance = 144
        Me.SplitContainer2.TabIndex = 0
        '
        'btnInstall_Sql2014
        '
        Me.btnInstall_Sql2014.FlatAppearance.BorderSize = 0
        Me.btnInstall_Sql2014.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall_Sql2014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall_Sql2014.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall_Sql2014.Image = Global.calvevan.My.Resources.Resources.button_install_basic
        Me.btnInstall_Sql2014.Location = New System.Drawing.Point(20, 104)
        Me.btnInstall_Sql2014.Name = "btnInstall_Sql2014"
        Me.btnInstall_Sql2014.Size = New System.Drawing.Size(103, 25)
        Me.btnInstall_Sql2014.TabIndex = 11
        Me.btnInstall_Sql2014.Tag = "\SQL2014\setup.exe"
        Me.btnInstall_Sql2014.Text = "Установить"
        Me.btnInstall_Sql2014.UseVisualStyleBackColor = False
        Me.btnInstall_Sql2014.Visible = False
        '
        'btnInstall_Sql2008
        '
        Me.btnInstall_Sql2008.FlatAppearance.BorderSize = 0
        Me.btnInstall_Sql2008.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall_Sql2008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall_Sql2008.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall_Sql2008.Image = CType(resources.GetObject("btnInstall_Sql2008.Image"), System.Drawing.Image)
        Me.btnInstall_Sql2008.Location = New System.Drawing.Point(20, 46)
        Me.btnInstall_Sql2008.Name = "btnInstall_Sql2008"
        Me.btnInstall_Sql2008.Size = New System.Drawing.Size(103, 25)
        Me.btnInstall_Sql2008.TabIndex = 11
        Me.btnInstall_Sql2008.Tag = "\SQL2008\setup.exe"
        Me.btnInstall_Sql2008.Text = "Установить"
        Me.btnInstall_Sql2008.UseVisualStyleBackColor = False
        Me.btnInstall_Sql2008.Visible = False
        '
        'btnInstall_Sql2005
        '
        Me.btnInstall_Sql2005.FlatAppearance.BorderSize = 0
        Me.btnInstall_Sql2005.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall_Sql2005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall_Sql2005.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall_Sql2005.Image = CType(resources.GetObject("btnInstall_Sql2005.Image"), System.Drawing.Image)
        Me.btnInstall_Sql2005.Location = New System.Drawing.Point(20, 17)
        Me.btnInstall_Sql2005.Name = "btnInstall_Sql2005"
        Me.btnInstall_Sql2005.Size = New System.Drawing.Size(103, 25)
        Me.btnInstall_Sql2005.TabIndex = 5
        Me.btnInstall_Sql2005.Tag = "\SQL2005\setup.exe"
        Me.btnInstall_Sql2005.Text = "Установить"
        Me.btnInstall_Sql2005.UseVisualStyleBackColor = False
        Me.btnInstall_Sql2005.Visible = False
        '
        'btnInstall_Sql2012
        '
        Me.btnInstall_Sql2012.FlatAppearance.BorderSize = 0
        Me.btnInstall_Sql2012.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall_Sql2012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall_Sql2012.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall_Sql2012.Image = CType(resources.GetObject("btnInstall_Sql2012.Image"), System.Drawing.Image)
        Me.btnInstall_Sql2012.Location = New System.Drawing.Point(20, 75)
        Me.btnInstall_Sql2012.Name = "btnInstall_Sql2012"
        Me.btnInstall_Sql2012.Size = New System.Drawing.Size(103, 25)
        Me.btnInstall_Sql2012.TabIndex = 11
        Me.btnInstall_Sql2012.Tag = "\SQL2012\setup.exe"
        Me.btnInstall_Sql2012.Text = "Установить"
        Me.btnInstall_Sql2012.UseVisualStyleBackColor = False
        Me.btnInstall_Sql2012.Visible = False
        '
        'btnInstall_FW
        '
        Me.btnInstall_FW.FlatAppearance.BorderSize = 0
        Me.btnInstall_FW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall_FW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall_FW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall_FW.Image = CType(resources.GetObject("btnInstall_FW.Image"), System.Drawing.Image)
        Me.btnInstall_FW.Location = New System.Drawing.Point(20, 298)
        Me.btnInstall_FW.Name = "btnInstall_FW"
        Me.btnInstall_FW.Size = New System.Drawing.Size(103, 25)
        Me.btnInstall_FW.TabIndex = 2
        Me.btnInstall_FW.Tag = "\Framework 4.0\dotnetfx.exe"
        Me.btnInstall_FW.Text = "Установить"
        Me.btnInstall_FW.UseVisualStyleBackColor = False
        Me.btnInstall_FW.Visible = False
        '
        'btnInstall_SqlMS
        '
        Me.btnInstall_SqlMS.FlatAppearance.BorderSize = 0
        Me.btnInstall_SqlMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstall_SqlMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnInstall_SqlMS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnInstall_SqlMS.Image = CType(resources.GetObject("btnInstall_SqlMS.Image"), System.Drawing.Image)
        Me.btnInstall_SqlMS.Location = New System.Drawing.Point(20, 325)
        Me.btnInstall_SqlMS.Name = "btnInstall_SqlMS"
        Me.btnInstall_SqlMS.Size = New System.Drawing.Size(103, 25)
        Me.btnInstall_SqlMS.TabIndex = 8
        Me.btnInstall_SqlMS.Tag = ""
        Me.btnInstall_SqlMS.Text = "Установить"
        Me.btnInstall_SqlMS.UseVisualStyleBackColor = False
        Me.btnInstall_SqlMS.Visible = False
        '
        'gbCheckUpComponents
        '
        Me.gbCheckUpComponents.BackColor = System.Drawing.Color.White
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBoxSqlMS)
        Me.gbCheckUpComponents.Controls.Add(Me.LinkLabelSqlMS)
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBoxFW)
        Me.gbCheckUpComponents.Controls.Add(Me.LinkFW)
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBox4)
        Me.gbCheckUpComponents.Controls.Add(Me.tbNeedSQL)
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBoxSql2014)
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBoxSql2012)
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBoxSql2008)
        Me.gbCheckUpComponents.Controls.Add(Me.LinkLabelSql2014)
        Me.gbCheckUpComponents.Controls.Add(Me.LinkLabelSql2012)
        Me.gbCheckUpComponents.Controls.Add(Me.LinkLabelSql2008)
        Me.gbCheckUpComponents.Controls.Add(Me.PictureBoxSql2005)
        Me.gbCheckUpComponents.Controls.Add(Me.LinkLabelSql2005)
        Me.gbCheckUpComponents.Location = New System.Drawing.Point(3, 3)
        Me.gbCheckUpComponents.Name = "gbCheckUpComponents"
        Me.gbCheckUpComponents.Size = New System.Drawing.Size(316, 354)
        Me.gbCheckUpComponents.TabIndex = 0
        Me.gbCheckUpComponents.TabStop = False
        Me.gbCheckUpComponents.Text = "Проверка необходимых компонентов"
        '
        'PictureBoxSqlMS
        '
        Me.PictureBoxSqlMS.Location = New System.Drawing.Point(4, 328)
        Me.PictureBoxSqlMS.Name = "PictureBoxSqlMS"
        Me.PictureBoxSqlMS.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxSqlMS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSqlMS.TabIndex = 18
        Me.PictureBoxSqlMS.TabStop = False
        '
        'LinkLabelSqlMS
        '
        Me.LinkLabelSqlMS.AutoSize = True
        Me.LinkLabelSqlMS.Location = New System.Drawing.Point(29, 330)
        Me.LinkLabelSqlMS.Name = "LinkLabelSqlMS"
        Me.LinkLabelSqlMS.Size = New System.Drawing.Size(126, 13)
        Me.LinkLabelSqlMS.TabIndex = 17
        Me.LinkLabelSqlMS.TabStop = True
        Me.LinkLabelSqlMS.Tag = "http://www.microsoft.com/en-us/download/details.aspx?id=29062"
        Me.LinkLabelSqlMS.Text = "SQL Management Studio"
        '
        'PictureBoxFW
        '
        Me.PictureBoxFW.Location = New System.Drawing.Point(4, 299)
        Me.PictureBoxFW.Name = "PictureBoxFW"
        Me.PictureBoxFW.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxFW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxFW.TabIndex = 16
        Me.PictureBoxFW.TabStop = False
        '
        'LinkFW
        '
        Me.LinkFW.AutoSize = True
        Me.LinkFW.Location = New System.Drawing.Point(29, 301)
        Me.LinkFW.Name = "LinkFW"
        Me.LinkFW.Size = New System.Drawing.Size(151, 13)
        Me.LinkFW.TabIndex = 15
        Me.LinkFW.TabStop = True
        Me.LinkFW.Tag = "http://www.microsoft.com/ru-ru/download/details.aspx?id=17851"
        Me.LinkFW.Text = "Microsoft .NET Framework 4.0"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(3, 133)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(307, 160)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'tbNeedSQL
        '
        Me.tbNeedSQL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbNeedSQL.Location = New System.Drawing.Point(180, 43)
        Me.tbNeedSQL.Multiline = True
        Me.tbNeedSQL.Name = "tbNeedSQL"
        Me.tbNeedSQL.Size = New System.Drawing.Size(130, 61)
        Me.tbNeedSQL.TabIndex = 13
        Me.tbNeedSQL.Text = "Для продолжения установки достаточно наличия любого ядра СУБД MS SQL Server"
        Me.tbNeedSQL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBoxSql2014
        '
        Me.PictureBoxSql2014.Location = New System.Drawing.Point(4, 105)
        Me.PictureBoxSql2014.Name = "PictureBoxSql2014"
        Me.PictureBoxSql2014.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxSql2014.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSql2014.TabIndex = 12
        Me.PictureBoxSql2014.TabStop = False
        '
        'PictureBoxSql2012
        '
        Me.PictureBoxSql2012.Location = New System.Drawing.Point(4, 76)
        Me.PictureBoxSql2012.Name = "PictureBoxSql2012"
        Me.PictureBoxSql2012.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxSql2012.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSql2012.TabIndex = 12
        Me.PictureBoxSql2012.TabStop = False
        '
        'PictureBoxSql2008
        '
        Me.PictureBoxSql2008.Location = New System.Drawing.Point(4, 47)
        Me.PictureBoxSql2008.Name = "PictureBoxSql2008"
        Me.PictureBoxSql2008.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxSql2008.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSql2008.TabIndex = 12
        Me.PictureBoxSql2008.TabStop = False
        '
        'LinkLabelSql2014
        '
        Me.LinkLabelSql2014.AutoSize = True
        Me.LinkLabelSql2014.Location = New System.Drawing.Point(29, 107)
        Me.LinkLabelSql2014.Name = "LinkLabelSql2014"
        Me.LinkLabelSql2014.Size = New System.Drawing.Size(135, 13)
        Me.LinkLabelSql2014.TabIndex = 10
        Me.LinkLabelSql2014.TabStop = True
        Me.LinkLabelSql2014.Tag = "http://www.microsoft.com/en-us/download/details.aspx?id=42299"
        Me.LinkLabelSql2014.Text = "Microsoft SQL Server 2014"
        '
        'LinkLabelSql2012
        '
        Me.LinkLabelSql2012.AutoSize = True
        Me.LinkLabelSql2012.Location = New System.Drawing.Point(29, 78)
        Me.LinkLabelSql2012.Name = "LinkLabelSql2012"
        Me.LinkLabelSql2012.Size = New System.Drawing.Size(135, 13)
        Me.LinkLabelSql2012.TabIndex = 10
        Me.LinkLabelSql2012.TabStop = True
        Me.LinkLabelSql2012.Tag = "http://www.microsoft.com/ru-ru/download/details.aspx?id=29062"
        Me.LinkLabelSql2012.Text = "Microsoft SQL Server 2012"
        '
        'LinkLabelSql2008
        '
        Me.LinkLabelSql2008.AutoSize = True
        Me.LinkLabelSql2008.Location = New System.Drawing.Point(29, 49)
        Me.LinkLabelSql2008.Name = "LinkLabelSql2008"
        Me.LinkLabelSql2008.Size = New System.Drawing.Size(135, 13)
        Me.LinkLabelSql2008.TabIndex = 10
        Me.LinkLabelSql2008.TabStop = True
        Me.LinkLabelSql2008.Tag = "http://www.microsoft.com/ru-ru/download/details.aspx?id=1842"
        Me.LinkLabelSql2008.Text = "Microsoft SQL Server 2008"
        '
        'PictureBoxSql2005
        '
        Me.PictureBoxSql2005.Location = New System.Drawing.Point(4, 18)
        Me.PictureBoxSql2005.Name = "PictureBoxSql2005"
        Me.PictureBoxSql2005.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxSql2005.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSql2005.TabIndex = 4
        Me.PictureBoxSql2005.TabStop = False
        '
        'LinkLabelSql2005
        '
        Me.LinkLabelSql2005.AutoSize = True
        Me.LinkLabelSql2005.Location = New System.Drawing.Point(29, 20)
        Me.LinkLabelSql2005.Name = "LinkLabelSql2005"
        Me.LinkLabelSql2005.Size = New System.Drawing.Size(135, 13)
        Me.LinkLabelSql2005.TabIndex = 3
        Me.LinkLabelSql2005.TabStop = True
        Me.LinkLabelSql2005.Tag = "http://www.microsoft.com/ru-ru/download/details.aspx?id=21844"
        Me.LinkLabelSql2005.Text = "Microsoft SQL Server 2005"
        '
        'btnStepBack
        '
        Me.btnStepBack.FlatAppearance.BorderSize = 0
        Me.btnStepBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStepBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStepBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnStepBack.Image = CType(resources.GetObject("btnStepBack.Image"), System.Drawing.Image)
        Me.btnStepBack.Location = New System.Drawing.Point(236, 13)
        Me.btnStepBack.Name = "btnStepBack"
        Me.btnStepBack.Size = New System.Drawing.Size(111, 29)
        Me.btnStepBack.TabIndex = 2
        Me.btnStepBack.Text = "Назад"
        Me.btnStepBack.UseVisualStyleBackColor = False
        '
        'btnNextStep
        '
        Me.btnNextStep.FlatAppearance.BorderSize = 0
        Me.btnNextStep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNextStep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnNextStep.Image = CType(resources.GetObject("btnNextStep.Image"), System.Drawing.Image)
        Me.btnNextStep.Location = New System.Drawing.Point(353, 13)
        Me.btnNextStep.Name = "btnNextStep"
        Me.btnNextStep.Size = New System.Drawing.Size(111, 29)
        Me.btnNextStep.TabIndex = 1
        Me.btnNextStep.Text = "Далее"
        Me.btnNextStep.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(12, 13)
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
        'CheckUpFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 417)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CheckUpFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Помощник установки системы bb workspace"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.gbCheckUpComponents.ResumeLayout(False)
        Me.gbCheckUpComponents.PerformLayout()
        CType(Me.PictureBoxSqlMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSql2014, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSql2012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSql2008, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSql2005, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnStepBack As System.Windows.Forms.Button
    Friend WithEvents gbCheckUpComponents As System.Windows.Forms.GroupBox
    Friend WithEvents btnInstall_FW As System.Windows.Forms.Button
    Friend WithEvents btnInstall_Sql2005 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxSql2005 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelSql2005 As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnInstall_SqlMS As System.Windows.Forms.Button
    Friend WithEvents PictureBoxSql2008 As System.Windows.Forms.PictureBox
    Friend WithEvents btnInstall_Sql2008 As System.Windows.Forms.Button
    Friend WithEvents LinkLabelSql2008 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnNextStep As System.Windows.Forms.Button
    Friend WithEvents PictureBoxSql2012 As System.Windows.Forms.PictureBox
    Friend WithEvents btnInstall_Sql2012 As System.Windows.Forms.Button
    Friend WithEvents LinkLabelSql2012 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxSql2014 As System.Windows.Forms.PictureBox
    Friend WithEvents btnInstall_Sql2014 As System.Windows.Forms.Button
    Friend WithEvents LinkLabelSql2014 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxSqlMS As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelSqlMS As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxFW As System.Windows.Forms.PictureBox
    Friend WithEvents LinkFW As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents tbNeedSQL As System.Windows.Forms.TextBox
End Class
