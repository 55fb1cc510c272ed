<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReqFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReqFrm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.tbTechReqServer = New System.Windows.Forms.TextBox
        Me.tbPrerequestiesInfo = New System.Windows.Forms.TextBox
        Me.btnNextStep = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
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
        Me.SplitContainer2.Panel2.Controls.Add(Me.tbTechReqServer)
        Me.SplitContainer2.Panel2.Controls.Add(Me.tbPrerequestiesInfo)
        Me.SplitContainer2.Size = New System.Drawing.Size(476, 351)
        Me.SplitContainer2.SplitterDistance = 144
        Me.SplitContainer2.TabIndex = 0
        '
        'tbTechReqServer
        '
        Me.tbTechReqServer.BackColor = System.Drawing.Color.White
        Me.tbTechReqServer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTechReqServer.Font = New System.Drawing.Font("Microsoft Uighur", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tbTechReqServer.Location = New System.Drawing.Point(19, 25)
        Me.tbTechReqServer.Multiline = True
        Me.tbTechReqServer.Name = "tbTechReqServer"
        Me.tbTechReqServer.Size = New System.Drawing.Size(274, 56)
        Me.tbTechReqServer.TabIndex = 1
        Me.tbTechReqServer.Text = "Для корреткного функционирования системы bb workspace необходимо, что бы ваш серв" & _
            "ер имел следующие характеристики или выше:"
        Me.tbTechReqServer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbPrerequestiesInfo
        '
        Me.tbPrerequestiesInfo.BackColor = System.Drawing.Color.White
        Me.tbPrerequestiesInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbPrerequestiesInfo.Location = New System.Drawing.Point(19, 87)
        Me.tbPrerequestiesInfo.Multiline = True
        Me.tbPrerequestiesInfo.Name = "tbPrerequestiesInfo"
        Me.tbPrerequestiesInfo.ReadOnly = True
        Me.tbPrerequestiesInfo.Size = New System.Drawing.Size(297, 149)
        Me.tbPrerequestiesInfo.TabIndex = 0
        Me.tbPrerequestiesInfo.Text = resources.GetString("tbPrerequestiesInfo.Text")
        '
        'btnNextStep
        '
        Me.btnNextStep.BackColor = System.Drawing.Color.White
        Me.btnNextStep.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNextStep.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnNextStep.FlatAppearance.BorderSize = 0
        Me.btnNextStep.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnNextStep.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnNextStep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNextStep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnNextStep.Image = CType(resources.GetObject("btnNextStep.Image"), System.Drawing.Image)
        Me.btnNextStep.Location = New System.Drawing.Point(353, 12)
        Me.btnNextStep.Name = "btnNextStep"
        Me.btnNextStep.Size = New System.Drawing.Size(111, 29)
        Me.btnNextStep.TabIndex = 3
        Me.btnNextStep.Text = "Далее"
        Me.btnNextStep.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(12, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(111, 29)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "Выход"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'ReqFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 408)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReqFrm"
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
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents tbPrerequestiesInfo As System.Windows.Forms.TextBox
    Friend WithEvents btnNextStep As System.Windows.Forms.Button
    Friend WithEvents tbTechReqServer As System.Windows.Forms.TextBox
End Class
