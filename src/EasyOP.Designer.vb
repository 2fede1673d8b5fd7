<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EasyOP
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EasyOP))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Version = New System.Windows.Forms.Label()
        Me.tgBox = New System.Windows.Forms.PictureBox()
        Me.Gl = New System.Windows.Forms.Button()
        Me.Glpic = New System.Windows.Forms.PictureBox()
        Me.tg = New System.Windows.Forms.Button()
        Me.settings = New System.Windows.Forms.Button()
        Me.diskmgmt = New System.Windows.Forms.Button()
        Me.systempropertiesperformance = New System.Windows.Forms.Button()
        Me.msinfo32 = New System.Windows.Forms.Button()
        Me.eventvwr = New System.Windows.Forms.Button()
        Me.resmon = New System.Windows.Forms.Button()
        Me.rsop = New System.Windows.Forms.Button()
        Me.printers = New System.Windows.Forms.Button()
        Me.dfrgui = New System.Windows.Forms.Button()
        Me.user = New System.Windows.Forms.Button()
        Me.reboot = New System.Windows.Forms.Button()
        Me.shutdown = New System.Windows.Forms.Button()
        Me.explorer = New System.Windows.Forms.Button()
        Me.dxd = New System.Windows.Forms.Button()
        Me.reedit = New System.Windows.Forms.Button()
        Me.zvuk = New System.Windows.Forms.Button()
        Me.PuUp = New System.Windows.Forms.Button()
        Me.del = New System.Windows.Forms.Button()
        Me.task = New System.Windows.Forms.Button()
        Me.msconfig = New System.Windows.Forms.Button()
        Me.dev = New System.Windows.Forms.Button()
        Me.serv = New System.Windows.Forms.Button()
        Me.firewall = New System.Windows.Forms.Button()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.tgBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Glpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.Version)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tgBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Gl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Glpic)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tg)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.settings)
        Me.SplitContainer1.Panel2.Controls.Add(Me.diskmgmt)
        Me.SplitContainer1.Panel2.Controls.Add(Me.systempropertiesperformance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.msinfo32)
        Me.SplitContainer1.Panel2.Controls.Add(Me.eventvwr)
        Me.SplitContainer1.Panel2.Controls.Add(Me.resmon)
        Me.SplitContainer1.Panel2.Controls.Add(Me.rsop)
        Me.SplitContainer1.Panel2.Controls.Add(Me.printers)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dfrgui)
        Me.SplitContainer1.Panel2.Controls.Add(Me.user)
        Me.SplitContainer1.Panel2.Controls.Add(Me.reboot)
        Me.SplitContainer1.Panel2.Controls.Add(Me.shutdown)
        Me.SplitContainer1.Panel2.Controls.Add(Me.explorer)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dxd)
        Me.SplitContainer1.Panel2.Controls.Add(Me.reedit)
        Me.SplitContainer1.Panel2.Controls.Add(Me.zvuk)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PuUp)
        Me.SplitContainer1.Panel2.Controls.Add(Me.del)
        Me.SplitContainer1.Panel2.Controls.Add(Me.task)
        Me.SplitContainer1.Panel2.Controls.Add(Me.msconfig)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dev)
        Me.SplitContainer1.Panel2.Controls.Add(Me.serv)
        Me.SplitContainer1.Panel2.Controls.Add(Me.firewall)
        Me.SplitContainer1.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SplitContainer1.Size = New System.Drawing.Size(659, 341)
        Me.SplitContainer1.SplitterDistance = 177
        Me.SplitContainer1.TabIndex = 3
        '
        'Version
        '
        Me.Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Version.AutoSize = True
        Me.Version.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Version.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Version.Location = New System.Drawing.Point(3, 324)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(61, 13)
        Me.Version.TabIndex = 9
        Me.Version.Text = "build v{ver}"
        '
        'tgBox
        '
        Me.tgBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tgBox.Image = CType(resources.GetObject("tgBox.Image"), System.Drawing.Image)
        Me.tgBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tgBox.Location = New System.Drawing.Point(7, 69)
        Me.tgBox.Name = "tgBox"
        Me.tgBox.Size = New System.Drawing.Size(24, 24)
        Me.tgBox.TabIndex = 10
        Me.tgBox.TabStop = False
        '
        'Gl
        '
        Me.Gl.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Gl.BackColor = System.Drawing.Color.Gainsboro
        Me.Gl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Gl.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Gl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Gl.Location = New System.Drawing.Point(37, 43)
        Me.Gl.Name = "Gl"
        Me.Gl.Size = New System.Drawing.Size(127, 24)
        Me.Gl.TabIndex = 1
        Me.Gl.Text = "Google"
        Me.Gl.UseVisualStyleBackColor = False
        '
        'Glpic
        '
        Me.Glpic.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Glpic.Image = CType(resources.GetObject("Glpic.Image"), System.Drawing.Image)
        Me.Glpic.ImageLocation = ""
        Me.Glpic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Glpic.Location = New System.Drawing.Point(7, 43)
        Me.Glpic.Name = "Glpic"
        Me.Glpic.Size = New System.Drawing.Size(24, 24)
        Me.Glpic.TabIndex = 9
        Me.Glpic.TabStop = False
        '
        'tg
        '
        Me.tg.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tg.BackColor = System.Drawing.Color.Gainsboro
        Me.tg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tg.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tg.Location = New System.Drawing.Point(37, 69)
        Me.tg.Name = "tg"
        Me.tg.Size = New System.Drawing.Size(127, 24)
        Me.tg.TabIndex = 8
        Me.tg.Text = "Telegram"
        Me.tg.UseVisualStyleBackColor = False
        '
        'settings
        '
        Me.settings.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.settings.BackColor = System.Drawing.Color.Gainsboro
        Me.settings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.settings.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.settings.ForeColor = System.Drawing.Color.Black
        Me.settings.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.settings.Location = New System.Drawing.Point(176, 248)
        Me.settings.Name = "settings"
        Me.settings.Size = New System.Drawing.Size(145, 24)
        Me.settings.TabIndex = 22
        Me.settings.Text = "Параметры (win 10)"
        Me.settings.UseVisualStyleBackColor = False
        '
        'diskmgmt
        '
        Me.diskmgmt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.diskmgmt.BackColor = System.Drawing.Color.Gainsboro
        Me.diskmgmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.diskmgmt.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.diskmgmt.ForeColor = System.Drawing.Color.Black
        Me.diskmgmt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.diskmgmt.Location = New System.Drawing.Point(176, 226)
        Me.diskmgmt.Name = "diskmgmt"
        Me.diskmgmt.Size = New System.Drawing.Size(145, 24)
        Me.diskmgmt.TabIndex = 21
        Me.diskmgmt.Text = "Управление дисками"
        Me.diskmgmt.UseVisualStyleBackColor = False
        '
        'systempropertiesperformance
        '
        Me.systempropertiesperformance.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.systempropertiesperformance.BackColor = System.Drawing.Color.Gainsboro
        Me.systempropertiesperformance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.systempropertiesperformance.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.systempropertiesperformance.ForeColor = System.Drawing.Color.Black
        Me.systempropertiesperformance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.systempropertiesperformance.Location = New System.Drawing.Point(176, 203)
        Me.systempropertiesperformance.Name = "systempropertiesperformance"
        Me.systempropertiesperformance.Size = New System.Drawing.Size(145, 24)
        Me.systempropertiesperformance.TabIndex = 20
        Me.systempropertiesperformance.Text = "Быстродействия"
        Me.systempropertiesperformance.UseVisualStyleBackColor = False
        '
        'msinfo32
        '
        Me.msinfo32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.msinfo32.BackColor = System.Drawing.Color.Gainsboro
        Me.msinfo32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.msinfo32.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.msinfo32.ForeColor = System.Drawing.Color.Black
        Me.msinfo32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.msinfo32.Location = New System.Drawing.Point(176, 180)
        Me.msinfo32.Name = "msinfo32"
        Me.msinfo32.Size = New System.Drawing.Size(145, 24)
        Me.msinfo32.TabIndex = 19
        Me.msinfo32.Text = "Сведение об ПК"
        Me.msinfo32.UseVisualStyleBackColor = False
        '
        'eventvwr
        '
        Me.eventvwr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.eventvwr.BackColor = System.Drawing.Color.Gainsboro
        Me.eventvwr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.eventvwr.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.eventvwr.ForeColor = System.Drawing.Color.Black
        Me.eventvwr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.eventvwr.Location = New System.Drawing.Point(176, 157)
        Me.eventvwr.Name = "eventvwr"
        Me.eventvwr.Size = New System.Drawing.Size(145, 24)
        Me.eventvwr.TabIndex = 18
        Me.eventvwr.Text = "Журнал событий"
        Me.eventvwr.UseVisualStyleBackColor = False
        '
        'resmon
        '
        Me.resmon.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.resmon.BackColor = System.Drawing.Color.Gainsboro
        Me.resmon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.resmon.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.resmon.ForeColor = System.Drawing.Color.Black
        Me.resmon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resmon.Location = New System.Drawing.Point(176, 134)
        Me.resmon.Name = "resmon"
        Me.resmon.Size = New System.Drawing.Size(145, 24)
        Me.resmon.TabIndex = 17
        Me.resmon.Text = "Монитор ресурсов"
        Me.resmon.UseVisualStyleBackColor = False
        '
        'rsop
        '
        Me.rsop.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rsop.BackColor = System.Drawing.Color.Gainsboro
        Me.rsop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rsop.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.rsop.ForeColor = System.Drawing.Color.Black
        Me.rsop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rsop.Location = New System.Drawing.Point(176, 111)
        Me.rsop.Name = "rsop"
        Me.rsop.Size = New System.Drawing.Size(145, 24)
        Me.rsop.TabIndex = 16
        Me.rsop.Text = "RSoP"
        Me.rsop.UseVisualStyleBackColor = False
        '
        'printers
        '
        Me.printers.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.printers.BackColor = System.Drawing.Color.Gainsboro
        Me.printers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printers.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.printers.ForeColor = System.Drawing.Color.Black
        Me.printers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.printers.Location = New System.Drawing.Point(176, 88)
        Me.printers.Name = "printers"
        Me.printers.Size = New System.Drawing.Size(145, 24)
        Me.printers.TabIndex = 15
        Me.printers.Text = "Принтеры и факс"
        Me.printers.UseVisualStyleBackColor = False
        '
        'dfrgui
        '
        Me.dfrgui.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dfrgui.BackColor = System.Drawing.Color.Gainsboro
        Me.dfrgui.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dfrgui.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.dfrgui.ForeColor = System.Drawing.Color.Black
        Me.dfrgui.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dfrgui.Location = New System.Drawing.Point(176, 66)
        Me.dfrgui.Name = "dfrgui"
        Me.dfrgui.Size = New System.Drawing.Size(145, 24)
        Me.dfrgui.TabIndex = 14
        Me.dfrgui.Text = "Оптимизация дисков"
        Me.dfrgui.UseVisualStyleBackColor = False
        '
        'user
        '
        Me.user.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.user.BackColor = System.Drawing.Color.Gainsboro
        Me.user.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.user.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.user.ForeColor = System.Drawing.Color.Black
        Me.user.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.user.Location = New System.Drawing.Point(176, 43)
        Me.user.Name = "user"
        Me.user.Size = New System.Drawing.Size(145, 24)
        Me.user.TabIndex = 13
        Me.user.Text = "Учетные записи пользователей"
        Me.user.UseVisualStyleBackColor = False
        '
        'reboot
        '
        Me.reboot.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.reboot.BackColor = System.Drawing.Color.Gainsboro
        Me.reboot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.reboot.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.reboot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reboot.Location = New System.Drawing.Point(390, 72)
        Me.reboot.Name = "reboot"
        Me.reboot.Size = New System.Drawing.Size(85, 23)
        Me.reboot.TabIndex = 12
        Me.reboot.Text = "Перезагрузка"
        Me.reboot.UseVisualStyleBackColor = False
        '
        'shutdown
        '
        Me.shutdown.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.shutdown.BackColor = System.Drawing.Color.Gainsboro
        Me.shutdown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.shutdown.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.shutdown.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.shutdown.Location = New System.Drawing.Point(390, 43)
        Me.shutdown.Name = "shutdown"
        Me.shutdown.Size = New System.Drawing.Size(85, 23)
        Me.shutdown.TabIndex = 11
        Me.shutdown.Text = "Выкл. Комп"
        Me.shutdown.UseVisualStyleBackColor = False
        '
        'explorer
        '
        Me.explorer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.explorer.BackColor = System.Drawing.Color.Gainsboro
        Me.explorer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.explorer.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.explorer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.explorer.Location = New System.Drawing.Point(25, 271)
        Me.explorer.Name = "explorer"
        Me.explorer.Size = New System.Drawing.Size(145, 23)
        Me.explorer.TabIndex = 10
        Me.explorer.Text = "Параметры папок"
        Me.explorer.UseVisualStyleBackColor = False
        '
        'dxd
        '
        Me.dxd.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dxd.BackColor = System.Drawing.Color.Gainsboro
        Me.dxd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dxd.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.dxd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dxd.Location = New System.Drawing.Point(25, 203)
        Me.dxd.Name = "dxd"
        Me.dxd.Size = New System.Drawing.Size(145, 24)
        Me.dxd.TabIndex = 8
        Me.dxd.Text = "DirectX"
        Me.dxd.UseVisualStyleBackColor = False
        '
        'reedit
        '
        Me.reedit.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.reedit.BackColor = System.Drawing.Color.Gainsboro
        Me.reedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.reedit.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.reedit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reedit.Location = New System.Drawing.Point(25, 88)
        Me.reedit.Name = "reedit"
        Me.reedit.Size = New System.Drawing.Size(145, 24)
        Me.reedit.TabIndex = 3
        Me.reedit.Text = "Редактор реестра"
        Me.reedit.UseVisualStyleBackColor = False
        '
        'zvuk
        '
        Me.zvuk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.zvuk.BackColor = System.Drawing.Color.Gainsboro
        Me.zvuk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zvuk.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.zvuk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.zvuk.Location = New System.Drawing.Point(25, 249)
        Me.zvuk.Name = "zvuk"
        Me.zvuk.Size = New System.Drawing.Size(145, 23)
        Me.zvuk.TabIndex = 9
        Me.zvuk.Text = "Звук"
        Me.zvuk.UseVisualStyleBackColor = False
        '
        'PuUp
        '
        Me.PuUp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PuUp.BackColor = System.Drawing.Color.Gainsboro
        Me.PuUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PuUp.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.PuUp.ForeColor = System.Drawing.Color.Black
        Me.PuUp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PuUp.Location = New System.Drawing.Point(25, 43)
        Me.PuUp.Name = "PuUp"
        Me.PuUp.Size = New System.Drawing.Size(145, 24)
        Me.PuUp.TabIndex = 0
        Me.PuUp.Text = "Панель управления"
        Me.PuUp.UseVisualStyleBackColor = False
        '
        'del
        '
        Me.del.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.del.BackColor = System.Drawing.Color.Gainsboro
        Me.del.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.del.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.del.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.del.Location = New System.Drawing.Point(25, 157)
        Me.del.Name = "del"
        Me.del.Size = New System.Drawing.Size(145, 24)
        Me.del.TabIndex = 6
        Me.del.Text = "Удаление программ"
        Me.del.UseVisualStyleBackColor = False
        '
        'task
        '
        Me.task.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.task.BackColor = System.Drawing.Color.Gainsboro
        Me.task.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.task.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.task.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.task.Location = New System.Drawing.Point(25, 134)
        Me.task.Name = "task"
        Me.task.Size = New System.Drawing.Size(145, 24)
        Me.task.TabIndex = 5
        Me.task.Text = "Планировщик"
        Me.task.UseVisualStyleBackColor = False
        '
        'msconfig
        '
        Me.msconfig.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.msconfig.BackColor = System.Drawing.Color.Gainsboro
        Me.msconfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.msconfig.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.msconfig.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.msconfig.Location = New System.Drawing.Point(25, 226)
        Me.msconfig.Name = "msconfig"
        Me.msconfig.Size = New System.Drawing.Size(145, 24)
        Me.msconfig.TabIndex = 9
        Me.msconfig.Text = "Настройки системы"
        Me.msconfig.UseVisualStyleBackColor = False
        '
        'dev
        '
        Me.dev.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dev.BackColor = System.Drawing.Color.Gainsboro
        Me.dev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dev.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.dev.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dev.Location = New System.Drawing.Point(25, 66)
        Me.dev.Name = "dev"
        Me.dev.Size = New System.Drawing.Size(145, 24)
        Me.dev.TabIndex = 2
        Me.dev.Text = "Диспетчер устройств"
        Me.dev.UseVisualStyleBackColor = False
        '
        'serv
        '
        Me.serv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.serv.BackColor = System.Drawing.Color.Gainsboro
        Me.serv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.serv.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.serv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.serv.Location = New System.Drawing.Point(25, 180)
        Me.serv.Name = "serv"
        Me.serv.Size = New System.Drawing.Size(145, 24)
        Me.serv.TabIndex = 7
        Me.serv.Text = "Службы"
        Me.serv.UseVisualStyleBackColor = False
        '
        'firewall
        '
        Me.firewall.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.firewall.BackColor = System.Drawing.Color.Gainsboro
        Me.firewall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.firewall.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.firewall.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.firewall.Location = New System.Drawing.Point(25, 111)
        Me.firewall.Name = "firewall"
        Me.firewall.Size = New System.Drawing.Size(145, 24)
        Me.firewall.TabIndex = 4
        Me.firewall.Text = "Брандмауэр"
        Me.firewall.UseVisualStyleBackColor = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Size = New System.Drawing.Size(659, 32)
        Me.SplitContainer2.SplitterDistance = 177
        Me.SplitContainer2.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Программы"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(478, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Настройки"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DarkGray
        Me.LinkLabel1.Location = New System.Drawing.Point(611, 324)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(47, 13)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "by Telbezo"
        '
        'EasyOP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(659, 341)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(675, 380)
        Me.MinimumSize = New System.Drawing.Size(675, 380)
        Me.Name = "EasyOP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EasyOP"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.tgBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Glpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PuUp As Button
    Friend WithEvents Gl As Button
    Friend WithEvents dev As Button
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents task As Button
    Friend WithEvents firewall As Button
    Friend WithEvents reedit As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents tg As Button
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents Version As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Glpic As PictureBox
    Friend WithEvents tgBox As PictureBox
    Friend WithEvents serv As Button
    Friend WithEvents del As Button
    Friend WithEvents dxd As Button
    Friend WithEvents msconfig As Button
    Friend WithEvents zvuk As Button
    Friend WithEvents explorer As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents shutdown As Button
    Friend WithEvents reboot As Button
    Friend WithEvents user As Button
    Friend WithEvents dfrgui As Button
    Friend WithEvents printers As Button
    Friend WithEvents rsop As Button
    Friend WithEvents resmon As Button
    Friend WithEvents eventvwr As Button
    Friend WithEvents msinfo32 As Button
    Friend WithEvents systempropertiesperformance As Button
    Friend WithEvents diskmgmt As Button
    Friend WithEvents settings As Button
End Class
