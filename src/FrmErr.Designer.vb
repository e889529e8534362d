<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmErr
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmErr))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MnuExit = New System.Windows.Forms.MenuItem()
        Me.Model = New System.Windows.Forms.ComboBox()
        Me.TxtSearch = New System.Windows.Forms.TextBox()
        Me.TxtE = New System.Windows.Forms.TextBox()
        Me.TxtD = New System.Windows.Forms.TextBox()
        Me.AMC100K = New System.Windows.Forms.TextBox()
        Me.AMC100Kd = New System.Windows.Forms.TextBox()
        Me.WAB04RK = New System.Windows.Forms.TextBox()
        Me.AMC100F = New System.Windows.Forms.TextBox()
        Me.AMC100FV3 = New System.Windows.Forms.TextBox()
        Me.ASTRA100K01 = New System.Windows.Forms.TextBox()
        Me.KASBY02F = New System.Windows.Forms.TextBox()
        Me.LADOGAK = New System.Windows.Forms.TextBox()
        Me.LADOGAF = New System.Windows.Forms.TextBox()
        Me.MERQURYK = New System.Windows.Forms.TextBox()
        Me.MICRO103K = New System.Windows.Forms.TextBox()
        Me.MICRO106K = New System.Windows.Forms.TextBox()
        Me.OKA102K = New System.Windows.Forms.TextBox()
        Me.ORION100K = New System.Windows.Forms.TextBox()
        Me.SAMSUNG250 = New System.Windows.Forms.TextBox()
        Me.SAMSUNG4615 = New System.Windows.Forms.TextBox()
        Me.STRIHMK = New System.Windows.Forms.TextBox()
        Me.EKR2102K = New System.Windows.Forms.TextBox()
        Me.EKR3102K = New System.Windows.Forms.TextBox()
        Me.ELVESMK = New System.Windows.Forms.TextBox()
        Me.AMC100Fd = New System.Windows.Forms.TextBox()
        Me.AMC100FV3d = New System.Windows.Forms.TextBox()
        Me.ASTRA100K01d = New System.Windows.Forms.TextBox()
        Me.KASBY02Fd = New System.Windows.Forms.TextBox()
        Me.LADOGAKd = New System.Windows.Forms.TextBox()
        Me.LADOGAFd = New System.Windows.Forms.TextBox()
        Me.MERQURYKd = New System.Windows.Forms.TextBox()
        Me.MICRO103Kd = New System.Windows.Forms.TextBox()
        Me.MICRO106Kd = New System.Windows.Forms.TextBox()
        Me.OKA102Kd = New System.Windows.Forms.TextBox()
        Me.ORION100Kd = New System.Windows.Forms.TextBox()
        Me.SAMSUNG250d = New System.Windows.Forms.TextBox()
        Me.SAMSUNG4615d = New System.Windows.Forms.TextBox()
        Me.STRIHMKd = New System.Windows.Forms.TextBox()
        Me.EKR2102Kd = New System.Windows.Forms.TextBox()
        Me.EKR3102Kd = New System.Windows.Forms.TextBox()
        Me.ELVESMKd = New System.Windows.Forms.TextBox()
        Me.WAB04RKd = New System.Windows.Forms.TextBox()
        Me.MnuFind = New System.Windows.Forms.MenuItem()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MnuExit)
        Me.mainMenu1.MenuItems.Add(Me.MnuFind)
        '
        'MnuExit
        '
        Me.MnuExit.Text = "Выход"
        '
        'Model
        '
        Me.Model.Items.Add("АМС100К")
        Me.Model.Items.Add("АМС100Ф")
        Me.Model.Items.Add("АМС100Фв3")
        Me.Model.Items.Add("АСТРА100К01")
        Me.Model.Items.Add("КАСБИ02Ф")
        Me.Model.Items.Add("ЛАДОГАФ")
        Me.Model.Items.Add("ЛАДОГАК")
        Me.Model.Items.Add("МEPKУРИЙK")
        Me.Model.Items.Add("МИКРО103К")
        Me.Model.Items.Add("МИКРО106К")
        Me.Model.Items.Add("ОКА102К")
        Me.Model.Items.Add("ОРИОН100К")
        Me.Model.Items.Add("САМСУНГ250")
        Me.Model.Items.Add("САМСУНГ4615")
        Me.Model.Items.Add("ШТРИХМИНИК")
        Me.Model.Items.Add("ЭКР2102К")
        Me.Model.Items.Add("ЭКР3102К")
        Me.Model.Items.Add("ЭЛВЕСМИКРОК")
        Me.Model.Items.Add("WAB04RK")
        Me.Model.Location = New System.Drawing.Point(0, 3)
        Me.Model.Name = "Model"
        Me.Model.Size = New System.Drawing.Size(118, 22)
        Me.Model.TabIndex = 1
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(124, 4)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Size = New System.Drawing.Size(110, 21)
        Me.TxtSearch.TabIndex = 2
        '
        'TxtE
        '
        Me.TxtE.ForeColor = System.Drawing.Color.Maroon
        Me.TxtE.Location = New System.Drawing.Point(0, 148)
        Me.TxtE.Multiline = True
        Me.TxtE.Name = "TxtE"
        Me.TxtE.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtE.Size = New System.Drawing.Size(234, 117)
        Me.TxtE.TabIndex = 3
        Me.TxtE.Text = resources.GetString("TxtE.Text")
        '
        'TxtD
        '
        Me.TxtD.ForeColor = System.Drawing.Color.Navy
        Me.TxtD.Location = New System.Drawing.Point(0, 31)
        Me.TxtD.Multiline = True
        Me.TxtD.Name = "TxtD"
        Me.TxtD.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtD.Size = New System.Drawing.Size(234, 111)
        Me.TxtD.TabIndex = 4
        Me.TxtD.Text = "Привет." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Это окно т" & _
            "екста действий ЦТО." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Текст де" & _
            "йствий пока мало отличается " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "от т" & _
            "екста ошибок  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(нижнее окно) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "за несколькими и" & _
            "сключениями. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        '
        'AMC100K
        '
        Me.AMC100K.ForeColor = System.Drawing.Color.Maroon
        Me.AMC100K.Location = New System.Drawing.Point(0, 148)
        Me.AMC100K.Multiline = True
        Me.AMC100K.Name = "AMC100K"
        Me.AMC100K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AMC100K.Size = New System.Drawing.Size(234, 117)
        Me.AMC100K.TabIndex = 5
        Me.AMC100K.Text = resources.GetString("AMC100K.Text")
        '
        'AMC100Kd
        '
        Me.AMC100Kd.ForeColor = System.Drawing.Color.Navy
        Me.AMC100Kd.Location = New System.Drawing.Point(0, 31)
        Me.AMC100Kd.Multiline = True
        Me.AMC100Kd.Name = "AMC100Kd"
        Me.AMC100Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AMC100Kd.Size = New System.Drawing.Size(234, 111)
        Me.AMC100Kd.TabIndex = 6
        Me.AMC100Kd.Text = resources.GetString("AMC100Kd.Text")
        '
        'WAB04RK
        '
        Me.WAB04RK.ForeColor = System.Drawing.Color.Maroon
        Me.WAB04RK.Location = New System.Drawing.Point(0, 148)
        Me.WAB04RK.Multiline = True
        Me.WAB04RK.Name = "WAB04RK"
        Me.WAB04RK.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.WAB04RK.Size = New System.Drawing.Size(234, 117)
        Me.WAB04RK.TabIndex = 7
        Me.WAB04RK.Text = resources.GetString("WAB04RK.Text")
        '
        'AMC100F
        '
        Me.AMC100F.ForeColor = System.Drawing.Color.Maroon
        Me.AMC100F.Location = New System.Drawing.Point(0, 148)
        Me.AMC100F.Multiline = True
        Me.AMC100F.Name = "AMC100F"
        Me.AMC100F.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AMC100F.Size = New System.Drawing.Size(234, 117)
        Me.AMC100F.TabIndex = 8
        Me.AMC100F.Text = resources.GetString("AMC100F.Text")
        '
        'AMC100FV3
        '
        Me.AMC100FV3.ForeColor = System.Drawing.Color.Maroon
        Me.AMC100FV3.Location = New System.Drawing.Point(0, 148)
        Me.AMC100FV3.Multiline = True
        Me.AMC100FV3.Name = "AMC100FV3"
        Me.AMC100FV3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AMC100FV3.Size = New System.Drawing.Size(234, 117)
        Me.AMC100FV3.TabIndex = 9
        Me.AMC100FV3.Text = resources.GetString("AMC100FV3.Text")
        '
        'ASTRA100K01
        '
        Me.ASTRA100K01.ForeColor = System.Drawing.Color.Maroon
        Me.ASTRA100K01.Location = New System.Drawing.Point(0, 148)
        Me.ASTRA100K01.Multiline = True
        Me.ASTRA100K01.Name = "ASTRA100K01"
        Me.ASTRA100K01.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ASTRA100K01.Size = New System.Drawing.Size(234, 117)
        Me.ASTRA100K01.TabIndex = 10
        Me.ASTRA100K01.Text = resources.GetString("ASTRA100K01.Text")
        '
        'KASBY02F
        '
        Me.KASBY02F.ForeColor = System.Drawing.Color.Maroon
        Me.KASBY02F.Location = New System.Drawing.Point(0, 148)
        Me.KASBY02F.Multiline = True
        Me.KASBY02F.Name = "KASBY02F"
        Me.KASBY02F.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.KASBY02F.Size = New System.Drawing.Size(234, 117)
        Me.KASBY02F.TabIndex = 11
        Me.KASBY02F.Text = resources.GetString("KASBY02F.Text")
        '
        'LADOGAK
        '
        Me.LADOGAK.ForeColor = System.Drawing.Color.Maroon
        Me.LADOGAK.Location = New System.Drawing.Point(0, 148)
        Me.LADOGAK.Multiline = True
        Me.LADOGAK.Name = "LADOGAK"
        Me.LADOGAK.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LADOGAK.Size = New System.Drawing.Size(234, 117)
        Me.LADOGAK.TabIndex = 12
        Me.LADOGAK.Text = resources.GetString("LADOGAK.Text")
        '
        'LADOGAF
        '
        Me.LADOGAF.ForeColor = System.Drawing.Color.Maroon
        Me.LADOGAF.Location = New System.Drawing.Point(0, 148)
        Me.LADOGAF.Multiline = True
        Me.LADOGAF.Name = "LADOGAF"
        Me.LADOGAF.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LADOGAF.Size = New System.Drawing.Size(234, 117)
        Me.LADOGAF.TabIndex = 13
        Me.LADOGAF.Text = resources.GetString("LADOGAF.Text")
        '
        'MERQURYK
        '
        Me.MERQURYK.ForeColor = System.Drawing.Color.Maroon
        Me.MERQURYK.Location = New System.Drawing.Point(0, 148)
        Me.MERQURYK.Multiline = True
        Me.MERQURYK.Name = "MERQURYK"
        Me.MERQURYK.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MERQURYK.Size = New System.Drawing.Size(234, 117)
        Me.MERQURYK.TabIndex = 14
        Me.MERQURYK.Text = resources.GetString("MERQURYK.Text")
        '
        'MICRO103K
        '
        Me.MICRO103K.ForeColor = System.Drawing.Color.Maroon
        Me.MICRO103K.Location = New System.Drawing.Point(0, 148)
        Me.MICRO103K.Multiline = True
        Me.MICRO103K.Name = "MICRO103K"
        Me.MICRO103K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MICRO103K.Size = New System.Drawing.Size(234, 117)
        Me.MICRO103K.TabIndex = 15
        Me.MICRO103K.Text = resources.GetString("MICRO103K.Text")
        '
        'MICRO106K
        '
        Me.MICRO106K.ForeColor = System.Drawing.Color.Maroon
        Me.MICRO106K.Location = New System.Drawing.Point(0, 148)
        Me.MICRO106K.Multiline = True
        Me.MICRO106K.Name = "MICRO106K"
        Me.MICRO106K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MICRO106K.Size = New System.Drawing.Size(234, 117)
        Me.MICRO106K.TabIndex = 16
        Me.MICRO106K.Text = resources.GetString("MICRO106K.Text")
        '
        'OKA102K
        '
        Me.OKA102K.ForeColor = System.Drawing.Color.Maroon
        Me.OKA102K.Location = New System.Drawing.Point(0, 148)
        Me.OKA102K.Multiline = True
        Me.OKA102K.Name = "OKA102K"
        Me.OKA102K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.OKA102K.Size = New System.Drawing.Size(234, 117)
        Me.OKA102K.TabIndex = 17
        Me.OKA102K.Text = resources.GetString("OKA102K.Text")
        '
        'ORION100K
        '
        Me.ORION100K.ForeColor = System.Drawing.Color.Maroon
        Me.ORION100K.Location = New System.Drawing.Point(0, 148)
        Me.ORION100K.Multiline = True
        Me.ORION100K.Name = "ORION100K"
        Me.ORION100K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ORION100K.Size = New System.Drawing.Size(234, 117)
        Me.ORION100K.TabIndex = 18
        Me.ORION100K.Text = resources.GetString("ORION100K.Text")
        '
        'SAMSUNG250
        '
        Me.SAMSUNG250.ForeColor = System.Drawing.Color.Maroon
        Me.SAMSUNG250.Location = New System.Drawing.Point(0, 148)
        Me.SAMSUNG250.Multiline = True
        Me.SAMSUNG250.Name = "SAMSUNG250"
        Me.SAMSUNG250.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SAMSUNG250.Size = New System.Drawing.Size(234, 117)
        Me.SAMSUNG250.TabIndex = 19
        Me.SAMSUNG250.Text = resources.GetString("SAMSUNG250.Text")
        '
        'SAMSUNG4615
        '
        Me.SAMSUNG4615.ForeColor = System.Drawing.Color.Maroon
        Me.SAMSUNG4615.Location = New System.Drawing.Point(0, 148)
        Me.SAMSUNG4615.Multiline = True
        Me.SAMSUNG4615.Name = "SAMSUNG4615"
        Me.SAMSUNG4615.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SAMSUNG4615.Size = New System.Drawing.Size(234, 117)
        Me.SAMSUNG4615.TabIndex = 20
        Me.SAMSUNG4615.Text = resources.GetString("SAMSUNG4615.Text")
        '
        'STRIHMK
        '
        Me.STRIHMK.ForeColor = System.Drawing.Color.Maroon
        Me.STRIHMK.Location = New System.Drawing.Point(0, 148)
        Me.STRIHMK.Multiline = True
        Me.STRIHMK.Name = "STRIHMK"
        Me.STRIHMK.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.STRIHMK.Size = New System.Drawing.Size(234, 117)
        Me.STRIHMK.TabIndex = 21
        Me.STRIHMK.Text = resources.GetString("STRIHMK.Text")
        '
        'EKR2102K
        '
        Me.EKR2102K.ForeColor = System.Drawing.Color.Maroon
        Me.EKR2102K.Location = New System.Drawing.Point(0, 148)
        Me.EKR2102K.Multiline = True
        Me.EKR2102K.Name = "EKR2102K"
        Me.EKR2102K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.EKR2102K.Size = New System.Drawing.Size(234, 117)
        Me.EKR2102K.TabIndex = 22
        Me.EKR2102K.Text = resources.GetString("EKR2102K.Text")
        '
        'EKR3102K
        '
        Me.EKR3102K.ForeColor = System.Drawing.Color.Maroon
        Me.EKR3102K.Location = New System.Drawing.Point(0, 148)
        Me.EKR3102K.Multiline = True
        Me.EKR3102K.Name = "EKR3102K"
        Me.EKR3102K.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.EKR3102K.Size = New System.Drawing.Size(234, 117)
        Me.EKR3102K.TabIndex = 23
        Me.EKR3102K.Text = resources.GetString("EKR3102K.Text")
        '
        'ELVESMK
        '
        Me.ELVESMK.ForeColor = System.Drawing.Color.Maroon
        Me.ELVESMK.Location = New System.Drawing.Point(0, 148)
        Me.ELVESMK.Multiline = True
        Me.ELVESMK.Name = "ELVESMK"
        Me.ELVESMK.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ELVESMK.Size = New System.Drawing.Size(234, 117)
        Me.ELVESMK.TabIndex = 24
        Me.ELVESMK.Text = resources.GetString("ELVESMK.Text")
        '
        'AMC100Fd
        '
        Me.AMC100Fd.ForeColor = System.Drawing.Color.Navy
        Me.AMC100Fd.Location = New System.Drawing.Point(0, 31)
        Me.AMC100Fd.Multiline = True
        Me.AMC100Fd.Name = "AMC100Fd"
        Me.AMC100Fd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AMC100Fd.Size = New System.Drawing.Size(234, 111)
        Me.AMC100Fd.TabIndex = 25
        Me.AMC100Fd.Text = resources.GetString("AMC100Fd.Text")
        '
        'AMC100FV3d
        '
        Me.AMC100FV3d.ForeColor = System.Drawing.Color.Navy
        Me.AMC100FV3d.Location = New System.Drawing.Point(0, 31)
        Me.AMC100FV3d.Multiline = True
        Me.AMC100FV3d.Name = "AMC100FV3d"
        Me.AMC100FV3d.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AMC100FV3d.Size = New System.Drawing.Size(234, 111)
        Me.AMC100FV3d.TabIndex = 26
        Me.AMC100FV3d.Text = resources.GetString("AMC100FV3d.Text")
        '
        'ASTRA100K01d
        '
        Me.ASTRA100K01d.ForeColor = System.Drawing.Color.Navy
        Me.ASTRA100K01d.Location = New System.Drawing.Point(0, 31)
        Me.ASTRA100K01d.Multiline = True
        Me.ASTRA100K01d.Name = "ASTRA100K01d"
        Me.ASTRA100K01d.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ASTRA100K01d.Size = New System.Drawing.Size(234, 111)
        Me.ASTRA100K01d.TabIndex = 27
        Me.ASTRA100K01d.Text = resources.GetString("ASTRA100K01d.Text")
        '
        'KASBY02Fd
        '
        Me.KASBY02Fd.ForeColor = System.Drawing.Color.Navy
        Me.KASBY02Fd.Location = New System.Drawing.Point(0, 31)
        Me.KASBY02Fd.Multiline = True
        Me.KASBY02Fd.Name = "KASBY02Fd"
        Me.KASBY02Fd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.KASBY02Fd.Size = New System.Drawing.Size(234, 111)
        Me.KASBY02Fd.TabIndex = 28
        Me.KASBY02Fd.Text = resources.GetString("KASBY02Fd.Text")
        '
        'LADOGAKd
        '
        Me.LADOGAKd.ForeColor = System.Drawing.Color.Navy
        Me.LADOGAKd.Location = New System.Drawing.Point(0, 31)
        Me.LADOGAKd.Multiline = True
        Me.LADOGAKd.Name = "LADOGAKd"
        Me.LADOGAKd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LADOGAKd.Size = New System.Drawing.Size(234, 111)
        Me.LADOGAKd.TabIndex = 29
        Me.LADOGAKd.Text = resources.GetString("LADOGAKd.Text")
        '
        'LADOGAFd
        '
        Me.LADOGAFd.ForeColor = System.Drawing.Color.Navy
        Me.LADOGAFd.Location = New System.Drawing.Point(0, 31)
        Me.LADOGAFd.Multiline = True
        Me.LADOGAFd.Name = "LADOGAFd"
        Me.LADOGAFd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LADOGAFd.Size = New System.Drawing.Size(234, 111)
        Me.LADOGAFd.TabIndex = 30
        Me.LADOGAFd.Text = resources.GetString("LADOGAFd.Text")
        '
        'MERQURYKd
        '
        Me.MERQURYKd.ForeColor = System.Drawing.Color.Navy
        Me.MERQURYKd.Location = New System.Drawing.Point(0, 31)
        Me.MERQURYKd.Multiline = True
        Me.MERQURYKd.Name = "MERQURYKd"
        Me.MERQURYKd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MERQURYKd.Size = New System.Drawing.Size(234, 111)
        Me.MERQURYKd.TabIndex = 31
        Me.MERQURYKd.Text = resources.GetString("MERQURYKd.Text")
        '
        'MICRO103Kd
        '
        Me.MICRO103Kd.ForeColor = System.Drawing.Color.Navy
        Me.MICRO103Kd.Location = New System.Drawing.Point(0, 31)
        Me.MICRO103Kd.Multiline = True
        Me.MICRO103Kd.Name = "MICRO103Kd"
        Me.MICRO103Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MICRO103Kd.Size = New System.Drawing.Size(234, 111)
        Me.MICRO103Kd.TabIndex = 32
        Me.MICRO103Kd.Text = resources.GetString("MICRO103Kd.Text")
        '
        'MICRO106Kd
        '
        Me.MICRO106Kd.ForeColor = System.Drawing.Color.Navy
        Me.MICRO106Kd.Location = New System.Drawing.Point(0, 31)
        Me.MICRO106Kd.Multiline = True
        Me.MICRO106Kd.Name = "MICRO106Kd"
        Me.MICRO106Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MICRO106Kd.Size = New System.Drawing.Size(234, 111)
        Me.MICRO106Kd.TabIndex = 33
        Me.MICRO106Kd.Text = resources.GetString("MICRO106Kd.Text")
        '
        'OKA102Kd
        '
        Me.OKA102Kd.ForeColor = System.Drawing.Color.Navy
        Me.OKA102Kd.Location = New System.Drawing.Point(0, 31)
        Me.OKA102Kd.Multiline = True
        Me.OKA102Kd.Name = "OKA102Kd"
        Me.OKA102Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.OKA102Kd.Size = New System.Drawing.Size(234, 111)
        Me.OKA102Kd.TabIndex = 34
        Me.OKA102Kd.Text = resources.GetString("OKA102Kd.Text")
        '
        'ORION100Kd
        '
        Me.ORION100Kd.ForeColor = System.Drawing.Color.Navy
        Me.ORION100Kd.Location = New System.Drawing.Point(0, 31)
        Me.ORION100Kd.Multiline = True
        Me.ORION100Kd.Name = "ORION100Kd"
        Me.ORION100Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ORION100Kd.Size = New System.Drawing.Size(234, 111)
        Me.ORION100Kd.TabIndex = 35
        Me.ORION100Kd.Text = resources.GetString("ORION100Kd.Text")
        '
        'SAMSUNG250d
        '
        Me.SAMSUNG250d.ForeColor = System.Drawing.Color.Navy
        Me.SAMSUNG250d.Location = New System.Drawing.Point(0, 31)
        Me.SAMSUNG250d.Multiline = True
        Me.SAMSUNG250d.Name = "SAMSUNG250d"
        Me.SAMSUNG250d.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SAMSUNG250d.Size = New System.Drawing.Size(234, 111)
        Me.SAMSUNG250d.TabIndex = 36
        Me.SAMSUNG250d.Text = resources.GetString("SAMSUNG250d.Text")
        '
        'SAMSUNG4615d
        '
        Me.SAMSUNG4615d.ForeColor = System.Drawing.Color.Navy
        Me.SAMSUNG4615d.Location = New System.Drawing.Point(0, 31)
        Me.SAMSUNG4615d.Multiline = True
        Me.SAMSUNG4615d.Name = "SAMSUNG4615d"
        Me.SAMSUNG4615d.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SAMSUNG4615d.Size = New System.Drawing.Size(234, 111)
        Me.SAMSUNG4615d.TabIndex = 37
        Me.SAMSUNG4615d.Text = resources.GetString("SAMSUNG4615d.Text")
        '
        'STRIHMKd
        '
        Me.STRIHMKd.ForeColor = System.Drawing.Color.Navy
        Me.STRIHMKd.Location = New System.Drawing.Point(0, 31)
        Me.STRIHMKd.Multiline = True
        Me.STRIHMKd.Name = "STRIHMKd"
        Me.STRIHMKd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.STRIHMKd.Size = New System.Drawing.Size(234, 111)
        Me.STRIHMKd.TabIndex = 38
        Me.STRIHMKd.Text = resources.GetString("STRIHMKd.Text")
        '
        'EKR2102Kd
        '
        Me.EKR2102Kd.ForeColor = System.Drawing.Color.Navy
        Me.EKR2102Kd.Location = New System.Drawing.Point(0, 31)
        Me.EKR2102Kd.Multiline = True
        Me.EKR2102Kd.Name = "EKR2102Kd"
        Me.EKR2102Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.EKR2102Kd.Size = New System.Drawing.Size(234, 111)
        Me.EKR2102Kd.TabIndex = 39
        Me.EKR2102Kd.Text = resources.GetString("EKR2102Kd.Text")
        '
        'EKR3102Kd
        '
        Me.EKR3102Kd.ForeColor = System.Drawing.Color.Navy
        Me.EKR3102Kd.Location = New System.Drawing.Point(0, 31)
        Me.EKR3102Kd.Multiline = True
        Me.EKR3102Kd.Name = "EKR3102Kd"
        Me.EKR3102Kd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.EKR3102Kd.Size = New System.Drawing.Size(234, 111)
        Me.EKR3102Kd.TabIndex = 40
        Me.EKR3102Kd.Text = resources.GetString("EKR3102Kd.Text")
        '
        'ELVESMKd
        '
        Me.ELVESMKd.ForeColor = System.Drawing.Color.Navy
        Me.ELVESMKd.Location = New System.Drawing.Point(0, 31)
        Me.ELVESMKd.Multiline = True
        Me.ELVESMKd.Name = "ELVESMKd"
        Me.ELVESMKd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ELVESMKd.Size = New System.Drawing.Size(234, 111)
        Me.ELVESMKd.TabIndex = 41
        Me.ELVESMKd.Text = resources.GetString("ELVESMKd.Text")
        '
        'WAB04RKd
        '
        Me.WAB04RKd.ForeColor = System.Drawing.Color.Navy
        Me.WAB04RKd.Location = New System.Drawing.Point(0, 31)
        Me.WAB04RKd.Multiline = True
        Me.WAB04RKd.Name = "WAB04RKd"
        Me.WAB04RKd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.WAB04RKd.Size = New System.Drawing.Size(234, 111)
        Me.WAB04RKd.TabIndex = 42
        Me.WAB04RKd.Text = resources.GetString("WAB04RKd.Text")
        '
        'MnuFind
        '
        Me.MnuFind.Text = "Найти"
        '
        'FrmErr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.TxtD)
        Me.Controls.Add(Me.TxtE)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.Model)
        Me.Controls.Add(Me.AMC100Kd)
        Me.Controls.Add(Me.AMC100K)
        Me.Controls.Add(Me.WAB04RK)
        Me.Controls.Add(Me.AMC100F)
        Me.Controls.Add(Me.AMC100FV3)
        Me.Controls.Add(Me.ASTRA100K01)
        Me.Controls.Add(Me.KASBY02F)
        Me.Controls.Add(Me.LADOGAK)
        Me.Controls.Add(Me.LADOGAF)
        Me.Controls.Add(Me.MERQURYK)
        Me.Controls.Add(Me.MICRO103K)
        Me.Controls.Add(Me.MICRO106K)
        Me.Controls.Add(Me.OKA102K)
        Me.Controls.Add(Me.ORION100K)
        Me.Controls.Add(Me.SAMSUNG250)
        Me.Controls.Add(Me.SAMSUNG4615)
        Me.Controls.Add(Me.STRIHMK)
        Me.Controls.Add(Me.EKR2102K)
        Me.Controls.Add(Me.EKR3102K)
        Me.Controls.Add(Me.ELVESMK)
        Me.Controls.Add(Me.AMC100Fd)
        Me.Controls.Add(Me.AMC100FV3d)
        Me.Controls.Add(Me.ASTRA100K01d)
        Me.Controls.Add(Me.KASBY02Fd)
        Me.Controls.Add(Me.LADOGAKd)
        Me.Controls.Add(Me.LADOGAFd)
        Me.Controls.Add(Me.MERQURYKd)
        Me.Controls.Add(Me.MICRO103Kd)
        Me.Controls.Add(Me.MICRO106Kd)
        Me.Controls.Add(Me.OKA102Kd)
        Me.Controls.Add(Me.ORION100Kd)
        Me.Controls.Add(Me.SAMSUNG250d)
        Me.Controls.Add(Me.SAMSUNG4615d)
        Me.Controls.Add(Me.STRIHMKd)
        Me.Controls.Add(Me.EKR2102Kd)
        Me.Controls.Add(Me.EKR3102Kd)
        Me.Controls.Add(Me.ELVESMKd)
        Me.Controls.Add(Me.WAB04RKd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "FrmErr"
        Me.Text = "Ошибки ККТ"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Model As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSearch As System.Windows.Forms.TextBox
    Friend WithEvents TxtE As System.Windows.Forms.TextBox
    Friend WithEvents TxtD As System.Windows.Forms.TextBox
    Friend WithEvents AMC100K As System.Windows.Forms.TextBox
    Friend WithEvents AMC100Kd As System.Windows.Forms.TextBox
    Friend WithEvents WAB04RK As System.Windows.Forms.TextBox
    Friend WithEvents AMC100F As System.Windows.Forms.TextBox
    Friend WithEvents AMC100FV3 As System.Windows.Forms.TextBox
    Friend WithEvents ASTRA100K01 As System.Windows.Forms.TextBox
    Friend WithEvents KASBY02F As System.Windows.Forms.TextBox
    Friend WithEvents LADOGAK As System.Windows.Forms.TextBox
    Friend WithEvents LADOGAF As System.Windows.Forms.TextBox
    Friend WithEvents MERQURYK As System.Windows.Forms.TextBox
    Friend WithEvents MICRO103K As System.Windows.Forms.TextBox
    Friend WithEvents MICRO106K As System.Windows.Forms.TextBox
    Friend WithEvents OKA102K As System.Windows.Forms.TextBox
    Friend WithEvents ORION100K As System.Windows.Forms.TextBox
    Friend WithEvents SAMSUNG250 As System.Windows.Forms.TextBox
    Friend WithEvents SAMSUNG4615 As System.Windows.Forms.TextBox
    Friend WithEvents STRIHMK As System.Windows.Forms.TextBox
    Friend WithEvents EKR2102K As System.Windows.Forms.TextBox
    Friend WithEvents EKR3102K As System.Windows.Forms.TextBox
    Friend WithEvents ELVESMK As System.Windows.Forms.TextBox
    Friend WithEvents AMC100Fd As System.Windows.Forms.TextBox
    Friend WithEvents AMC100FV3d As System.Windows.Forms.TextBox
    Friend WithEvents ASTRA100K01d As System.Windows.Forms.TextBox
    Friend WithEvents KASBY02Fd As System.Windows.Forms.TextBox
    Friend WithEvents LADOGAKd As System.Windows.Forms.TextBox
    Friend WithEvents LADOGAFd As System.Windows.Forms.TextBox
    Friend WithEvents MERQURYKd As System.Windows.Forms.TextBox
    Friend WithEvents MICRO103Kd As System.Windows.Forms.TextBox
    Friend WithEvents MICRO106Kd As System.Windows.Forms.TextBox
    Friend WithEvents OKA102Kd As System.Windows.Forms.TextBox
    Friend WithEvents ORION100Kd As System.Windows.Forms.TextBox
    Friend WithEvents SAMSUNG250d As System.Windows.Forms.TextBox
    Friend WithEvents SAMSUNG4615d As System.Windows.Forms.TextBox
    Friend WithEvents STRIHMKd As System.Windows.Forms.TextBox
    Friend WithEvents EKR2102Kd As System.Windows.Forms.TextBox
    Friend WithEvents EKR3102Kd As System.Windows.Forms.TextBox
    Friend WithEvents ELVESMKd As System.Windows.Forms.TextBox
    Friend WithEvents WAB04RKd As System.Windows.Forms.TextBox
    Friend WithEvents MnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MnuFind As System.Windows.Forms.MenuItem
End Class
