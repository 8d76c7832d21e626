<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdNewGame = New System.Windows.Forms.Button
        Me.lblHelpText = New System.Windows.Forms.Label
        Me.lblTryNum = New System.Windows.Forms.Label
        Me.lblYourChoise = New System.Windows.Forms.Label
        Me.nudChoise = New System.Windows.Forms.NumericUpDown
        Me.lblResult = New System.Windows.Forms.Label
        Me.cmdOk = New System.Windows.Forms.Button
        Me.lblTime = New System.Windows.Forms.Label
        Me.tmrGameTime = New System.Windows.Forms.Timer(Me.components)
        Me.lblNum = New System.Windows.Forms.Label
        Me.cmdAbout = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.fraAbout = New System.Windows.Forms.GroupBox
        Me.lblSite = New System.Windows.Forms.LinkLabel
        Me.lblVKSIte = New System.Windows.Forms.Label
        Me.picIcon = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblMail = New System.Windows.Forms.LinkLabel
        Me.lblMailMe = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblProgName = New System.Windows.Forms.Label
        Me.TipMain = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.nudChoise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAbout.SuspendLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdNewGame
        '
        Me.cmdNewGame.Location = New System.Drawing.Point(8, 8)
        Me.cmdNewGame.Name = "cmdNewGame"
        Me.cmdNewGame.Size = New System.Drawing.Size(96, 24)
        Me.cmdNewGame.TabIndex = 0
        Me.cmdNewGame.Text = "Новая игра"
        Me.TipMain.SetToolTip(Me.cmdNewGame, "Начало новой игры")
        Me.cmdNewGame.UseVisualStyleBackColor = True
        '
        'lblHelpText
        '
        Me.lblHelpText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHelpText.Location = New System.Drawing.Point(112, 8)
        Me.lblHelpText.Name = "lblHelpText"
        Me.lblHelpText.Size = New System.Drawing.Size(392, 64)
        Me.lblHelpText.TabIndex = 1
        Me.lblHelpText.Text = resources.GetString("lblHelpText.Text")
        '
        'lblTryNum
        '
        Me.lblTryNum.AutoSize = True
        Me.lblTryNum.Location = New System.Drawing.Point(112, 80)
        Me.lblTryNum.Name = "lblTryNum"
        Me.lblTryNum.Size = New System.Drawing.Size(96, 13)
        Me.lblTryNum.TabIndex = 2
        Me.lblTryNum.Text = "Попытка номер 0"
        Me.TipMain.SetToolTip(Me.lblTryNum, "Номер попытки. Их всего шесть")
        '
        'lblYourChoise
        '
        Me.lblYourChoise.AutoSize = True
        Me.lblYourChoise.Location = New System.Drawing.Point(112, 104)
        Me.lblYourChoise.Name = "lblYourChoise"
        Me.lblYourChoise.Size = New System.Drawing.Size(75, 13)
        Me.lblYourChoise.TabIndex = 3
        Me.lblYourChoise.Text = "Ваш вариант:"
        '
        'nudChoise
        '
        Me.nudChoise.Enabled = False
        Me.nudChoise.Location = New System.Drawing.Point(208, 104)
        Me.nudChoise.Name = "nudChoise"
        Me.nudChoise.Size = New System.Drawing.Size(56, 20)
        Me.nudChoise.TabIndex = 4
        Me.nudChoise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TipMain.SetToolTip(Me.nudChoise, "Поле ввода вашего варианта ответа")
        '
        'lblResult
        '
        Me.lblResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblResult.Location = New System.Drawing.Point(112, 144)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(392, 40)
        Me.lblResult.TabIndex = 5
        Me.lblResult.Text = "Игра не начата"
        '
        'cmdOk
        '
        Me.cmdOk.Enabled = False
        Me.cmdOk.Location = New System.Drawing.Point(288, 104)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 6
        Me.cmdOk.Text = "Ввод"
        Me.TipMain.SetToolTip(Me.cmdOk, "Принятие и проверка вашего варианта")
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(376, 64)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(116, 13)
        Me.lblTime.TabIndex = 7
        Me.lblTime.Text = "Время игры: 00:00:00"
        Me.TipMain.SetToolTip(Me.lblTime, "Время, прошедшее со старта новой игры")
        '
        'tmrGameTime
        '
        Me.tmrGameTime.Interval = 1000
        '
        'lblNum
        '
        Me.lblNum.AutoSize = True
        Me.lblNum.Location = New System.Drawing.Point(8, 32)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(42, 13)
        Me.lblNum.TabIndex = 8
        Me.lblNum.Text = "Число:"
        Me.TipMain.SetToolTip(Me.lblNum, "Это загаданное число:)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Но вы его видеть не должны, увы")
        Me.lblNum.Visible = False
        '
        'cmdAbout
        '
        Me.cmdAbout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAbout.Location = New System.Drawing.Point(272, 184)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(104, 24)
        Me.cmdAbout.TabIndex = 9
        Me.cmdAbout.Text = "О программе"
        Me.TipMain.SetToolTip(Me.cmdAbout, "Показать информацию о программе" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(игра будет временно приостановлена" & _
                ")")
        Me.cmdAbout.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(392, 184)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(104, 24)
        Me.cmdExit.TabIndex = 10
        Me.cmdExit.Text = "Выход"
        Me.TipMain.SetToolTip(Me.cmdExit, "Выход из игры")
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'fraAbout
        '
        Me.fraAbout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraAbout.Controls.Add(Me.lblSite)
        Me.fraAbout.Controls.Add(Me.lblVKSIte)
        Me.fraAbout.Controls.Add(Me.picIcon)
        Me.fraAbout.Controls.Add(Me.Label1)
        Me.fraAbout.Controls.Add(Me.lblMail)
        Me.fraAbout.Controls.Add(Me.lblMailMe)
        Me.fraAbout.Controls.Add(Me.lblCopyright)
        Me.fraAbout.Controls.Add(Me.lblVersion)
        Me.fraAbout.Controls.Add(Me.lblProgName)
        Me.fraAbout.Location = New System.Drawing.Point(112, 8)
        Me.fraAbout.Name = "fraAbout"
        Me.fraAbout.Size = New System.Drawing.Size(384, 168)
        Me.fraAbout.TabIndex = 11
        Me.fraAbout.TabStop = False
        Me.fraAbout.Text = "О программе"
        Me.fraAbout.Visible = False
        '
        'lblSite
        '
        Me.lblSite.AutoSize = True
        Me.lblSite.Location = New System.Drawing.Point(264, 144)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(101, 13)
        Me.lblSite.TabIndex = 8
        Me.lblSite.TabStop = True
        Me.lblSite.Text = "jallebex.example"
        '
        'lblVKSIte
        '
        Me.lblVKSIte.AutoSize = True
        Me.lblVKSIte.Location = New System.Drawing.Point(24, 144)
        Me.lblVKSIte.Name = "lblVKSIte"
        Me.lblVKSIte.Size = New System.Drawing.Size(234, 13)
        Me.lblVKSIte.TabIndex = 7
        Me.lblVKSIte.Text = "Эта и другие программы доступны на сайте:"
        '
        'picIcon
        '
        Me.picIcon.Location = New System.Drawing.Point(16, 24)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
        Me.picIcon.TabIndex = 6
        Me.picIcon.TabStop = False
        Me.TipMain.SetToolTip(Me.picIcon, "Это иконка программы!")
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(224, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 112)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Попробуйте угадать задуманное компьютером число за шесть попыток." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Удастся ли вам это?"
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        Me.lblMail.Location = New System.Drawing.Point(24, 120)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(98, 13)
        Me.lblMail.TabIndex = 4
        Me.lblMail.TabStop = True
        Me.lblMail.Text = "E-Mail: fennero@mail.example"
        '
        'lblMailMe
        '
        Me.lblMailMe.AutoSize = True
        Me.lblMailMe.Location = New System.Drawing.Point(24, 104)
        Me.lblMailMe.Name = "lblMailMe"
        Me.lblMailMe.Size = New System.Drawing.Size(41, 13)
        Me.lblMailMe.TabIndex = 3
        Me.lblMailMe.Text = "Связь:"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCopyright.Location = New System.Drawing.Point(24, 80)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(181, 16)
        Me.lblCopyright.TabIndex = 2
        Me.lblCopyright.Text = "Copyright 2006, Fennero (GALDELIX)"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(192, 56)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(31, 13)
        Me.lblVersion.TabIndex = 1
        Me.lblVersion.Text = "v 1.0"
        '
        'lblProgName
        '
        Me.lblProgName.AutoSize = True
        Me.lblProgName.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblProgName.Location = New System.Drawing.Point(48, 16)
        Me.lblProgName.Name = "lblProgName"
        Me.lblProgName.Size = New System.Drawing.Size(166, 39)
        Me.lblProgName.TabIndex = 0
        Me.lblProgName.Text = "Numbers"
        '
        'TipMain
        '
        Me.TipMain.AutoPopDelay = 1000
        Me.TipMain.InitialDelay = 500
        Me.TipMain.IsBalloon = True
        Me.TipMain.ReshowDelay = 100
        Me.TipMain.ShowAlways = True
        Me.TipMain.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.TipMain.ToolTipTitle = "GALDELIX Numbers"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 213)
        Me.Controls.Add(Me.fraAbout)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.nudChoise)
        Me.Controls.Add(Me.lblYourChoise)
        Me.Controls.Add(Me.lblTryNum)
        Me.Controls.Add(Me.lblHelpText)
        Me.Controls.Add(Me.cmdNewGame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Угадывание чисел"
        CType(Me.nudChoise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAbout.ResumeLayout(False)
        Me.fraAbout.PerformLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdNewGame As System.Windows.Forms.Button
    Friend WithEvents lblHelpText As System.Windows.Forms.Label
    Friend WithEvents lblTryNum As System.Windows.Forms.Label
    Friend WithEvents lblYourChoise As System.Windows.Forms.Label
    Friend WithEvents nudChoise As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents tmrGameTime As System.Windows.Forms.Timer
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents fraAbout As System.Windows.Forms.GroupBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblProgName As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblMail As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMailMe As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents TipMain As System.Windows.Forms.ToolTip
    Friend WithEvents lblSite As System.Windows.Forms.LinkLabel
    Friend WithEvents lblVKSIte As System.Windows.Forms.Label

End Class
