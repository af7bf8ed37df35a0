<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.PB_Exit = New System.Windows.Forms.PictureBox()
        Me.PB_Minimize = New System.Windows.Forms.PictureBox()
        Me.PB_Help = New System.Windows.Forms.PictureBox()
        Me.TX_InPut = New System.Windows.Forms.TextBox()
        Me.RD_1 = New System.Windows.Forms.RadioButton()
        Me.RD_2 = New System.Windows.Forms.RadioButton()
        Me.RD_3 = New System.Windows.Forms.RadioButton()
        Me.RD_5 = New System.Windows.Forms.RadioButton()
        Me.RD_4 = New System.Windows.Forms.RadioButton()
        Me.PB_BottonHome = New System.Windows.Forms.PictureBox()
        Me.LB_Ba = New System.Windows.Forms.Label()
        Me.LB_Waw = New System.Windows.Forms.Label()
        Me.LB_Ya = New System.Windows.Forms.Label()
        Me.LB_Non = New System.Windows.Forms.Label()
        Me.LB_Sad = New System.Windows.Forms.Label()
        Me.LB_Taa = New System.Windows.Forms.Label()
        Me.LB_Dhad = New System.Windows.Forms.Label()
        Me.LB_Jem = New System.Windows.Forms.Label()
        Me.LB_Zay = New System.Windows.Forms.Label()
        Me.LB_Kaf = New System.Windows.Forms.Label()
        Me.LB_Sen = New System.Windows.Forms.Label()
        Me.LB_Qaf = New System.Windows.Forms.Label()
        Me.LB_Tha = New System.Windows.Forms.Label()
        Me.LB_Za = New System.Windows.Forms.Label()
        Me.LB_Dal = New System.Windows.Forms.Label()
        Me.LB_Haa = New System.Windows.Forms.Label()
        Me.LB_Lam = New System.Windows.Forms.Label()
        Me.LB_Aen = New System.Windows.Forms.Label()
        Me.LB_Ra = New System.Windows.Forms.Label()
        Me.LB_Ka = New System.Windows.Forms.Label()
        Me.LB_Gen = New System.Windows.Forms.Label()
        Me.LB_Hamza = New System.Windows.Forms.Label()
        Me.LB_WawHamza = New System.Windows.Forms.Label()
        Me.LB_YaKorsee = New System.Windows.Forms.Label()
        Me.LB_Taaker = New System.Windows.Forms.Label()
        Me.LB_Thal = New System.Windows.Forms.Label()
        Me.LB_Shen = New System.Windows.Forms.Label()
        Me.LB_Fa = New System.Windows.Forms.Label()
        Me.LB_Mem = New System.Windows.Forms.Label()
        Me.LB_Ta = New System.Windows.Forms.Label()
        Me.LB_Ha = New System.Windows.Forms.Label()
        Me.LB_Elf = New System.Windows.Forms.Label()
        Me.TX_1 = New System.Windows.Forms.TextBox()
        Me.TX_5 = New System.Windows.Forms.TextBox()
        Me.TX_9 = New System.Windows.Forms.TextBox()
        Me.TX_40 = New System.Windows.Forms.TextBox()
        Me.TX_80 = New System.Windows.Forms.TextBox()
        Me.TX_300 = New System.Windows.Forms.TextBox()
        Me.TX_700 = New System.Windows.Forms.TextBox()
        Me.TX_2 = New System.Windows.Forms.TextBox()
        Me.TX_6 = New System.Windows.Forms.TextBox()
        Me.TX_10 = New System.Windows.Forms.TextBox()
        Me.TX_50 = New System.Windows.Forms.TextBox()
        Me.TX_90 = New System.Windows.Forms.TextBox()
        Me.TX_400 = New System.Windows.Forms.TextBox()
        Me.TX_800 = New System.Windows.Forms.TextBox()
        Me.TX_3 = New System.Windows.Forms.TextBox()
        Me.TX_7 = New System.Windows.Forms.TextBox()
        Me.TX_20 = New System.Windows.Forms.TextBox()
        Me.TX_60 = New System.Windows.Forms.TextBox()
        Me.TX_100 = New System.Windows.Forms.TextBox()
        Me.TX_500 = New System.Windows.Forms.TextBox()
        Me.TX_900 = New System.Windows.Forms.TextBox()
        Me.TX_4 = New System.Windows.Forms.TextBox()
        Me.TX_8 = New System.Windows.Forms.TextBox()
        Me.TX_30 = New System.Windows.Forms.TextBox()
        Me.TX_70 = New System.Windows.Forms.TextBox()
        Me.TX_200 = New System.Windows.Forms.TextBox()
        Me.TX_600 = New System.Windows.Forms.TextBox()
        Me.TX_1000 = New System.Windows.Forms.TextBox()
        Me.TX_1_0 = New System.Windows.Forms.TextBox()
        Me.TX_1_6 = New System.Windows.Forms.TextBox()
        Me.TX_1_10 = New System.Windows.Forms.TextBox()
        Me.TX_5_400 = New System.Windows.Forms.TextBox()
        Me.LB_NumCh = New System.Windows.Forms.Label()
        Me.LB_NumWd = New System.Windows.Forms.Label()
        Me.LB_NumRe = New System.Windows.Forms.Label()
        Me.RD_6 = New System.Windows.Forms.RadioButton()
        Me.LB_Hamza_ = New System.Windows.Forms.Label()
        Me.LB_Elf_ = New System.Windows.Forms.Label()
        Me.LB_Ha_ = New System.Windows.Forms.Label()
        Me.LB_Ta_ = New System.Windows.Forms.Label()
        Me.LB_Mem_ = New System.Windows.Forms.Label()
        Me.LB_Fa_ = New System.Windows.Forms.Label()
        Me.LB_Shen_ = New System.Windows.Forms.Label()
        Me.LB_Thal_ = New System.Windows.Forms.Label()
        Me.LB_Ba_ = New System.Windows.Forms.Label()
        Me.LB_Waw_ = New System.Windows.Forms.Label()
        Me.LB_Ya_ = New System.Windows.Forms.Label()
        Me.LB_WawHamza_ = New System.Windows.Forms.Label()
        Me.LB_Non_ = New System.Windows.Forms.Label()
        Me.LB_Sad_ = New System.Windows.Forms.Label()
        Me.LB_Taa_ = New System.Windows.Forms.Label()
        Me.LB_Dhad_ = New System.Windows.Forms.Label()
        Me.LB_jem_ = New System.Windows.Forms.Label()
        Me.LB_Zay_ = New System.Windows.Forms.Label()
        Me.LB_Kaf_ = New System.Windows.Forms.Label()
        Me.LB_YaKorsee_ = New System.Windows.Forms.Label()
        Me.LB_Sen_ = New System.Windows.Forms.Label()
        Me.LB_Qaf_ = New System.Windows.Forms.Label()
        Me.LB_Tha_ = New System.Windows.Forms.Label()
        Me.LB_Za_ = New System.Windows.Forms.Label()
        Me.LB_Dal_ = New System.Windows.Forms.Label()
        Me.LB_Haa_ = New System.Windows.Forms.Label()
        Me.LB_Lam_ = New System.Windows.Forms.Label()
        Me.LB_Aen_ = New System.Windows.Forms.Label()
        Me.LB_Taaker_ = New System.Windows.Forms.Label()
        Me.LB_Ra_ = New System.Windows.Forms.Label()
        Me.LB_Ka_ = New System.Windows.Forms.Label()
        Me.LB_Gen_ = New System.Windows.Forms.Label()
        Me.ChB_Sum = New System.Windows.Forms.CheckBox()
        Me.ChB_Chars = New System.Windows.Forms.CheckBox()
        Me.ChB_Words = New System.Windows.Forms.CheckBox()
        Me.ChB_ViewChars = New System.Windows.Forms.CheckBox()
        CType(Me.PB_Exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Minimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_BottonHome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB_Exit
        '
        Me.PB_Exit.BackColor = System.Drawing.Color.Transparent
        Me.PB_Exit.BackgroundImage = My.Resources.Resources.exit1
        Me.PB_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_Exit.Location = New System.Drawing.Point(956, 6)
        Me.PB_Exit.Name = "PB_Exit"
        Me.PB_Exit.Size = New System.Drawing.Size(25, 25)
        Me.PB_Exit.TabIndex = 0
        Me.PB_Exit.TabStop = False
        '
        'PB_Minimize
        '
        Me.PB_Minimize.BackColor = System.Drawing.Color.Transparent
        Me.PB_Minimize.BackgroundImage = My.Resources.Resources.minimaz1
        Me.PB_Minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_Minimize.Location = New System.Drawing.Point(925, 6)
        Me.PB_Minimize.Name = "PB_Minimize"
        Me.PB_Minimize.Size = New System.Drawing.Size(25, 25)
        Me.PB_Minimize.TabIndex = 0
        Me.PB_Minimize.TabStop = False
        '
        'PB_Help
        '
        Me.PB_Help.BackColor = System.Drawing.Color.Transparent
        Me.PB_Help.BackgroundImage = My.Resources.Resources.help1
        Me.PB_Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_Help.Location = New System.Drawing.Point(894, 6)
        Me.PB_Help.Name = "PB_Help"
        Me.PB_Help.Size = New System.Drawing.Size(25, 25)
        Me.PB_Help.TabIndex = 0
        Me.PB_Help.TabStop = False
        '
        'TX_InPut
        '
        Me.TX_InPut.BackColor = System.Drawing.Color.White
        Me.TX_InPut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_InPut.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_InPut.Location = New System.Drawing.Point(16, 44)
        Me.TX_InPut.Multiline = True
        Me.TX_InPut.Name = "TX_InPut"
        Me.TX_InPut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TX_InPut.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TX_InPut.Size = New System.Drawing.Size(967, 113)
        Me.TX_InPut.TabIndex = 2
        '
        'RD_1
        '
        Me.RD_1.AutoSize = True
        Me.RD_1.BackColor = System.Drawing.Color.Transparent
        Me.RD_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RD_1.Location = New System.Drawing.Point(961, 517)
        Me.RD_1.Name = "RD_1"
        Me.RD_1.Size = New System.Drawing.Size(14, 13)
        Me.RD_1.TabIndex = 3
        Me.RD_1.UseVisualStyleBackColor = False
        '
        'RD_2
        '
        Me.RD_2.AutoSize = True
        Me.RD_2.BackColor = System.Drawing.Color.Transparent
        Me.RD_2.Checked = True
        Me.RD_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RD_2.Location = New System.Drawing.Point(961, 548)
        Me.RD_2.Name = "RD_2"
        Me.RD_2.Size = New System.Drawing.Size(14, 13)
        Me.RD_2.TabIndex = 3
        Me.RD_2.TabStop = True
        Me.RD_2.UseVisualStyleBackColor = False
        '
        'RD_3
        '
        Me.RD_3.AutoSize = True
        Me.RD_3.BackColor = System.Drawing.Color.Transparent
        Me.RD_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RD_3.Location = New System.Drawing.Point(961, 577)
        Me.RD_3.Name = "RD_3"
        Me.RD_3.Size = New System.Drawing.Size(14, 13)
        Me.RD_3.TabIndex = 3
        Me.RD_3.UseVisualStyleBackColor = False
        '
        'RD_5
        '
        Me.RD_5.AutoSize = True
        Me.RD_5.BackColor = System.Drawing.Color.Transparent
        Me.RD_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RD_5.Location = New System.Drawing.Point(961, 637)
        Me.RD_5.Name = "RD_5"
        Me.RD_5.Size = New System.Drawing.Size(14, 13)
        Me.RD_5.TabIndex = 3
        Me.RD_5.UseVisualStyleBackColor = False
        '
        'RD_4
        '
        Me.RD_4.AutoSize = True
        Me.RD_4.BackColor = System.Drawing.Color.Transparent
        Me.RD_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RD_4.Location = New System.Drawing.Point(961, 607)
        Me.RD_4.Name = "RD_4"
        Me.RD_4.Size = New System.Drawing.Size(14, 13)
        Me.RD_4.TabIndex = 3
        Me.RD_4.UseVisualStyleBackColor = False
        '
        'PB_BottonHome
        '
        Me.PB_BottonHome.BackColor = System.Drawing.Color.Transparent
        Me.PB_BottonHome.BackgroundImage = My.Resources.Resources.But_1
        Me.PB_BottonHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_BottonHome.Location = New System.Drawing.Point(26, 561)
        Me.PB_BottonHome.Name = "PB_BottonHome"
        Me.PB_BottonHome.Size = New System.Drawing.Size(177, 105)
        Me.PB_BottonHome.TabIndex = 4
        Me.PB_BottonHome.TabStop = False
        '
        'LB_Ba
        '
        Me.LB_Ba.AutoSize = True
        Me.LB_Ba.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ba.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ba.Location = New System.Drawing.Point(639, 201)
        Me.LB_Ba.Name = "LB_Ba"
        Me.LB_Ba.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ba.TabIndex = 5
        '
        'LB_Waw
        '
        Me.LB_Waw.AutoSize = True
        Me.LB_Waw.BackColor = System.Drawing.Color.Transparent
        Me.LB_Waw.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Waw.Location = New System.Drawing.Point(639, 231)
        Me.LB_Waw.Name = "LB_Waw"
        Me.LB_Waw.Size = New System.Drawing.Size(0, 13)
        Me.LB_Waw.TabIndex = 5
        '
        'LB_Ya
        '
        Me.LB_Ya.AutoSize = True
        Me.LB_Ya.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ya.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ya.Location = New System.Drawing.Point(639, 261)
        Me.LB_Ya.Name = "LB_Ya"
        Me.LB_Ya.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ya.TabIndex = 5
        '
        'LB_Non
        '
        Me.LB_Non.AutoSize = True
        Me.LB_Non.BackColor = System.Drawing.Color.Transparent
        Me.LB_Non.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Non.Location = New System.Drawing.Point(639, 291)
        Me.LB_Non.Name = "LB_Non"
        Me.LB_Non.Size = New System.Drawing.Size(0, 13)
        Me.LB_Non.TabIndex = 5
        '
        'LB_Sad
        '
        Me.LB_Sad.AutoSize = True
        Me.LB_Sad.BackColor = System.Drawing.Color.Transparent
        Me.LB_Sad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Sad.Location = New System.Drawing.Point(639, 321)
        Me.LB_Sad.Name = "LB_Sad"
        Me.LB_Sad.Size = New System.Drawing.Size(0, 13)
        Me.LB_Sad.TabIndex = 5
        '
        'LB_Taa
        '
        Me.LB_Taa.AutoSize = True
        Me.LB_Taa.BackColor = System.Drawing.Color.Transparent
        Me.LB_Taa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Taa.Location = New System.Drawing.Point(639, 351)
        Me.LB_Taa.Name = "LB_Taa"
        Me.LB_Taa.Size = New System.Drawing.Size(0, 13)
        Me.LB_Taa.TabIndex = 5
        '
        'LB_Dhad
        '
        Me.LB_Dhad.AutoSize = True
        Me.LB_Dhad.BackColor = System.Drawing.Color.Transparent
        Me.LB_Dhad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Dhad.Location = New System.Drawing.Point(639, 381)
        Me.LB_Dhad.Name = "LB_Dhad"
        Me.LB_Dhad.Size = New System.Drawing.Size(0, 13)
        Me.LB_Dhad.TabIndex = 5
        '
        'LB_Jem
        '
        Me.LB_Jem.AutoSize = True
        Me.LB_Jem.BackColor = System.Drawing.Color.Transparent
        Me.LB_Jem.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Jem.Location = New System.Drawing.Point(385, 201)
        Me.LB_Jem.Name = "LB_Jem"
        Me.LB_Jem.Size = New System.Drawing.Size(0, 13)
        Me.LB_Jem.TabIndex = 5
        '
        'LB_Zay
        '
        Me.LB_Zay.AutoSize = True
        Me.LB_Zay.BackColor = System.Drawing.Color.Transparent
        Me.LB_Zay.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Zay.Location = New System.Drawing.Point(385, 231)
        Me.LB_Zay.Name = "LB_Zay"
        Me.LB_Zay.Size = New System.Drawing.Size(0, 13)
        Me.LB_Zay.TabIndex = 5
        '
        'LB_Kaf
        '
        Me.LB_Kaf.AutoSize = True
        Me.LB_Kaf.BackColor = System.Drawing.Color.Transparent
        Me.LB_Kaf.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Kaf.Location = New System.Drawing.Point(385, 261)
        Me.LB_Kaf.Name = "LB_Kaf"
        Me.LB_Kaf.Size = New System.Drawing.Size(0, 13)
        Me.LB_Kaf.TabIndex = 5
        '
        'LB_Sen
        '
        Me.LB_Sen.AutoSize = True
        Me.LB_Sen.BackColor = System.Drawing.Color.Transparent
        Me.LB_Sen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Sen.Location = New System.Drawing.Point(385, 291)
        Me.LB_Sen.Name = "LB_Sen"
        Me.LB_Sen.Size = New System.Drawing.Size(0, 13)
        Me.LB_Sen.TabIndex = 5
        '
        'LB_Qaf
        '
        Me.LB_Qaf.AutoSize = True
        Me.LB_Qaf.BackColor = System.Drawing.Color.Transparent
        Me.LB_Qaf.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Qaf.Location = New System.Drawing.Point(385, 321)
        Me.LB_Qaf.Name = "LB_Qaf"
        Me.LB_Qaf.Size = New System.Drawing.Size(0, 13)
        Me.LB_Qaf.TabIndex = 5
        '
        'LB_Tha
        '
        Me.LB_Tha.AutoSize = True
        Me.LB_Tha.BackColor = System.Drawing.Color.Transparent
        Me.LB_Tha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Tha.Location = New System.Drawing.Point(385, 351)
        Me.LB_Tha.Name = "LB_Tha"
        Me.LB_Tha.Size = New System.Drawing.Size(0, 13)
        Me.LB_Tha.TabIndex = 5
        '
        'LB_Za
        '
        Me.LB_Za.AutoSize = True
        Me.LB_Za.BackColor = System.Drawing.Color.Transparent
        Me.LB_Za.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Za.Location = New System.Drawing.Point(385, 381)
        Me.LB_Za.Name = "LB_Za"
        Me.LB_Za.Size = New System.Drawing.Size(0, 13)
        Me.LB_Za.TabIndex = 5
        '
        'LB_Dal
        '
        Me.LB_Dal.AutoSize = True
        Me.LB_Dal.BackColor = System.Drawing.Color.Transparent
        Me.LB_Dal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Dal.Location = New System.Drawing.Point(124, 201)
        Me.LB_Dal.Name = "LB_Dal"
        Me.LB_Dal.Size = New System.Drawing.Size(0, 13)
        Me.LB_Dal.TabIndex = 5
        '
        'LB_Haa
        '
        Me.LB_Haa.AutoSize = True
        Me.LB_Haa.BackColor = System.Drawing.Color.Transparent
        Me.LB_Haa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Haa.Location = New System.Drawing.Point(124, 231)
        Me.LB_Haa.Name = "LB_Haa"
        Me.LB_Haa.Size = New System.Drawing.Size(0, 13)
        Me.LB_Haa.TabIndex = 5
        '
        'LB_Lam
        '
        Me.LB_Lam.AutoSize = True
        Me.LB_Lam.BackColor = System.Drawing.Color.Transparent
        Me.LB_Lam.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Lam.Location = New System.Drawing.Point(124, 261)
        Me.LB_Lam.Name = "LB_Lam"
        Me.LB_Lam.Size = New System.Drawing.Size(0, 13)
        Me.LB_Lam.TabIndex = 5
        '
        'LB_Aen
        '
        Me.LB_Aen.AutoSize = True
        Me.LB_Aen.BackColor = System.Drawing.Color.Transparent
        Me.LB_Aen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Aen.Location = New System.Drawing.Point(124, 291)
        Me.LB_Aen.Name = "LB_Aen"
        Me.LB_Aen.Size = New System.Drawing.Size(0, 13)
        Me.LB_Aen.TabIndex = 5
        '
        'LB_Ra
        '
        Me.LB_Ra.AutoSize = True
        Me.LB_Ra.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ra.Location = New System.Drawing.Point(124, 321)
        Me.LB_Ra.Name = "LB_Ra"
        Me.LB_Ra.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ra.TabIndex = 5
        '
        'LB_Ka
        '
        Me.LB_Ka.AutoSize = True
        Me.LB_Ka.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ka.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ka.Location = New System.Drawing.Point(124, 351)
        Me.LB_Ka.Name = "LB_Ka"
        Me.LB_Ka.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ka.TabIndex = 5
        '
        'LB_Gen
        '
        Me.LB_Gen.AutoSize = True
        Me.LB_Gen.BackColor = System.Drawing.Color.Transparent
        Me.LB_Gen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Gen.Location = New System.Drawing.Point(124, 381)
        Me.LB_Gen.Name = "LB_Gen"
        Me.LB_Gen.Size = New System.Drawing.Size(0, 13)
        Me.LB_Gen.TabIndex = 5
        '
        'LB_Hamza
        '
        Me.LB_Hamza.AutoSize = True
        Me.LB_Hamza.BackColor = System.Drawing.Color.Transparent
        Me.LB_Hamza.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Hamza.Location = New System.Drawing.Point(893, 170)
        Me.LB_Hamza.Name = "LB_Hamza"
        Me.LB_Hamza.Size = New System.Drawing.Size(0, 13)
        Me.LB_Hamza.TabIndex = 5
        '
        'LB_WawHamza
        '
        Me.LB_WawHamza.AutoSize = True
        Me.LB_WawHamza.BackColor = System.Drawing.Color.Transparent
        Me.LB_WawHamza.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_WawHamza.Location = New System.Drawing.Point(639, 170)
        Me.LB_WawHamza.Name = "LB_WawHamza"
        Me.LB_WawHamza.Size = New System.Drawing.Size(0, 13)
        Me.LB_WawHamza.TabIndex = 5
        '
        'LB_YaKorsee
        '
        Me.LB_YaKorsee.AutoSize = True
        Me.LB_YaKorsee.BackColor = System.Drawing.Color.Transparent
        Me.LB_YaKorsee.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_YaKorsee.Location = New System.Drawing.Point(385, 170)
        Me.LB_YaKorsee.Name = "LB_YaKorsee"
        Me.LB_YaKorsee.Size = New System.Drawing.Size(0, 13)
        Me.LB_YaKorsee.TabIndex = 5
        '
        'LB_Taaker
        '
        Me.LB_Taaker.AutoSize = True
        Me.LB_Taaker.BackColor = System.Drawing.Color.Transparent
        Me.LB_Taaker.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Taaker.Location = New System.Drawing.Point(124, 170)
        Me.LB_Taaker.Name = "LB_Taaker"
        Me.LB_Taaker.Size = New System.Drawing.Size(0, 13)
        Me.LB_Taaker.TabIndex = 5
        '
        'LB_Thal
        '
        Me.LB_Thal.AutoSize = True
        Me.LB_Thal.BackColor = System.Drawing.Color.Transparent
        Me.LB_Thal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Thal.Location = New System.Drawing.Point(893, 381)
        Me.LB_Thal.Name = "LB_Thal"
        Me.LB_Thal.Size = New System.Drawing.Size(0, 13)
        Me.LB_Thal.TabIndex = 6
        '
        'LB_Shen
        '
        Me.LB_Shen.AutoSize = True
        Me.LB_Shen.BackColor = System.Drawing.Color.Transparent
        Me.LB_Shen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Shen.Location = New System.Drawing.Point(893, 351)
        Me.LB_Shen.Name = "LB_Shen"
        Me.LB_Shen.Size = New System.Drawing.Size(0, 13)
        Me.LB_Shen.TabIndex = 7
        '
        'LB_Fa
        '
        Me.LB_Fa.AutoSize = True
        Me.LB_Fa.BackColor = System.Drawing.Color.Transparent
        Me.LB_Fa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Fa.Location = New System.Drawing.Point(893, 321)
        Me.LB_Fa.Name = "LB_Fa"
        Me.LB_Fa.Size = New System.Drawing.Size(0, 13)
        Me.LB_Fa.TabIndex = 8
        '
        'LB_Mem
        '
        Me.LB_Mem.AutoSize = True
        Me.LB_Mem.BackColor = System.Drawing.Color.Transparent
        Me.LB_Mem.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Mem.Location = New System.Drawing.Point(893, 291)
        Me.LB_Mem.Name = "LB_Mem"
        Me.LB_Mem.Size = New System.Drawing.Size(0, 13)
        Me.LB_Mem.TabIndex = 9
        '
        'LB_Ta
        '
        Me.LB_Ta.AutoSize = True
        Me.LB_Ta.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ta.Location = New System.Drawing.Point(893, 261)
        Me.LB_Ta.Name = "LB_Ta"
        Me.LB_Ta.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ta.TabIndex = 10
        '
        'LB_Ha
        '
        Me.LB_Ha.AutoSize = True
        Me.LB_Ha.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ha.Location = New System.Drawing.Point(893, 231)
        Me.LB_Ha.Name = "LB_Ha"
        Me.LB_Ha.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ha.TabIndex = 11
        '
        'LB_Elf
        '
        Me.LB_Elf.AutoSize = True
        Me.LB_Elf.BackColor = System.Drawing.Color.Transparent
        Me.LB_Elf.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Elf.Location = New System.Drawing.Point(893, 201)
        Me.LB_Elf.Name = "LB_Elf"
        Me.LB_Elf.Size = New System.Drawing.Size(0, 13)
        Me.LB_Elf.TabIndex = 12
        '
        'TX_1
        '
        Me.TX_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_1.ForeColor = System.Drawing.Color.Black
        Me.TX_1.Location = New System.Drawing.Point(516, 484)
        Me.TX_1.Multiline = True
        Me.TX_1.Name = "TX_1"
        Me.TX_1.ReadOnly = True
        Me.TX_1.Size = New System.Drawing.Size(55, 21)
        Me.TX_1.TabIndex = 13
        Me.TX_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_5
        '
        Me.TX_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_5.ForeColor = System.Drawing.Color.Black
        Me.TX_5.Location = New System.Drawing.Point(516, 514)
        Me.TX_5.Multiline = True
        Me.TX_5.Name = "TX_5"
        Me.TX_5.ReadOnly = True
        Me.TX_5.Size = New System.Drawing.Size(55, 21)
        Me.TX_5.TabIndex = 13
        Me.TX_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_9
        '
        Me.TX_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_9.ForeColor = System.Drawing.Color.Black
        Me.TX_9.Location = New System.Drawing.Point(516, 544)
        Me.TX_9.Multiline = True
        Me.TX_9.Name = "TX_9"
        Me.TX_9.ReadOnly = True
        Me.TX_9.Size = New System.Drawing.Size(55, 21)
        Me.TX_9.TabIndex = 13
        Me.TX_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_40
        '
        Me.TX_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_40.ForeColor = System.Drawing.Color.Black
        Me.TX_40.Location = New System.Drawing.Point(516, 574)
        Me.TX_40.Multiline = True
        Me.TX_40.Name = "TX_40"
        Me.TX_40.ReadOnly = True
        Me.TX_40.Size = New System.Drawing.Size(55, 21)
        Me.TX_40.TabIndex = 13
        Me.TX_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_80
        '
        Me.TX_80.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_80.ForeColor = System.Drawing.Color.Black
        Me.TX_80.Location = New System.Drawing.Point(516, 604)
        Me.TX_80.Multiline = True
        Me.TX_80.Name = "TX_80"
        Me.TX_80.ReadOnly = True
        Me.TX_80.Size = New System.Drawing.Size(55, 21)
        Me.TX_80.TabIndex = 13
        Me.TX_80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_300
        '
        Me.TX_300.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_300.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_300.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_300.ForeColor = System.Drawing.Color.Black
        Me.TX_300.Location = New System.Drawing.Point(516, 634)
        Me.TX_300.Multiline = True
        Me.TX_300.Name = "TX_300"
        Me.TX_300.ReadOnly = True
        Me.TX_300.Size = New System.Drawing.Size(55, 21)
        Me.TX_300.TabIndex = 13
        Me.TX_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_700
        '
        Me.TX_700.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_700.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_700.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_700.ForeColor = System.Drawing.Color.Black
        Me.TX_700.Location = New System.Drawing.Point(516, 664)
        Me.TX_700.Multiline = True
        Me.TX_700.Name = "TX_700"
        Me.TX_700.ReadOnly = True
        Me.TX_700.Size = New System.Drawing.Size(55, 21)
        Me.TX_700.TabIndex = 13
        Me.TX_700.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_2
        '
        Me.TX_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_2.ForeColor = System.Drawing.Color.Black
        Me.TX_2.Location = New System.Drawing.Point(416, 484)
        Me.TX_2.Multiline = True
        Me.TX_2.Name = "TX_2"
        Me.TX_2.ReadOnly = True
        Me.TX_2.Size = New System.Drawing.Size(55, 21)
        Me.TX_2.TabIndex = 13
        Me.TX_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_6
        '
        Me.TX_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_6.ForeColor = System.Drawing.Color.Black
        Me.TX_6.Location = New System.Drawing.Point(416, 514)
        Me.TX_6.Multiline = True
        Me.TX_6.Name = "TX_6"
        Me.TX_6.ReadOnly = True
        Me.TX_6.Size = New System.Drawing.Size(55, 21)
        Me.TX_6.TabIndex = 13
        Me.TX_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_10
        '
        Me.TX_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_10.ForeColor = System.Drawing.Color.Black
        Me.TX_10.Location = New System.Drawing.Point(416, 544)
        Me.TX_10.Multiline = True
        Me.TX_10.Name = "TX_10"
        Me.TX_10.ReadOnly = True
        Me.TX_10.Size = New System.Drawing.Size(55, 21)
        Me.TX_10.TabIndex = 13
        Me.TX_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_50
        '
        Me.TX_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_50.ForeColor = System.Drawing.Color.Black
        Me.TX_50.Location = New System.Drawing.Point(416, 574)
        Me.TX_50.Multiline = True
        Me.TX_50.Name = "TX_50"
        Me.TX_50.ReadOnly = True
        Me.TX_50.Size = New System.Drawing.Size(55, 21)
        Me.TX_50.TabIndex = 13
        Me.TX_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_90
        '
        Me.TX_90.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_90.ForeColor = System.Drawing.Color.Black
        Me.TX_90.Location = New System.Drawing.Point(416, 604)
        Me.TX_90.Multiline = True
        Me.TX_90.Name = "TX_90"
        Me.TX_90.ReadOnly = True
        Me.TX_90.Size = New System.Drawing.Size(55, 21)
        Me.TX_90.TabIndex = 13
        Me.TX_90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_400
        '
        Me.TX_400.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_400.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_400.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_400.ForeColor = System.Drawing.Color.Black
        Me.TX_400.Location = New System.Drawing.Point(416, 634)
        Me.TX_400.Multiline = True
        Me.TX_400.Name = "TX_400"
        Me.TX_400.ReadOnly = True
        Me.TX_400.Size = New System.Drawing.Size(55, 21)
        Me.TX_400.TabIndex = 13
        Me.TX_400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_800
        '
        Me.TX_800.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_800.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_800.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_800.ForeColor = System.Drawing.Color.Black
        Me.TX_800.Location = New System.Drawing.Point(416, 664)
        Me.TX_800.Multiline = True
        Me.TX_800.Name = "TX_800"
        Me.TX_800.ReadOnly = True
        Me.TX_800.Size = New System.Drawing.Size(55, 21)
        Me.TX_800.TabIndex = 13
        Me.TX_800.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_3
        '
        Me.TX_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_3.ForeColor = System.Drawing.Color.Black
        Me.TX_3.Location = New System.Drawing.Point(317, 484)
        Me.TX_3.Multiline = True
        Me.TX_3.Name = "TX_3"
        Me.TX_3.ReadOnly = True
        Me.TX_3.Size = New System.Drawing.Size(55, 21)
        Me.TX_3.TabIndex = 13
        Me.TX_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_7
        '
        Me.TX_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_7.ForeColor = System.Drawing.Color.Black
        Me.TX_7.Location = New System.Drawing.Point(317, 514)
        Me.TX_7.Multiline = True
        Me.TX_7.Name = "TX_7"
        Me.TX_7.ReadOnly = True
        Me.TX_7.Size = New System.Drawing.Size(55, 21)
        Me.TX_7.TabIndex = 13
        Me.TX_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_20
        '
        Me.TX_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_20.ForeColor = System.Drawing.Color.Black
        Me.TX_20.Location = New System.Drawing.Point(317, 544)
        Me.TX_20.Multiline = True
        Me.TX_20.Name = "TX_20"
        Me.TX_20.ReadOnly = True
        Me.TX_20.Size = New System.Drawing.Size(55, 21)
        Me.TX_20.TabIndex = 13
        Me.TX_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_60
        '
        Me.TX_60.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_60.ForeColor = System.Drawing.Color.Black
        Me.TX_60.Location = New System.Drawing.Point(317, 574)
        Me.TX_60.Multiline = True
        Me.TX_60.Name = "TX_60"
        Me.TX_60.ReadOnly = True
        Me.TX_60.Size = New System.Drawing.Size(55, 21)
        Me.TX_60.TabIndex = 13
        Me.TX_60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_100
        '
        Me.TX_100.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_100.ForeColor = System.Drawing.Color.Black
        Me.TX_100.Location = New System.Drawing.Point(317, 604)
        Me.TX_100.Multiline = True
        Me.TX_100.Name = "TX_100"
        Me.TX_100.ReadOnly = True
        Me.TX_100.Size = New System.Drawing.Size(55, 21)
        Me.TX_100.TabIndex = 13
        Me.TX_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_500
        '
        Me.TX_500.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_500.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_500.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_500.ForeColor = System.Drawing.Color.Black
        Me.TX_500.Location = New System.Drawing.Point(317, 634)
        Me.TX_500.Multiline = True
        Me.TX_500.Name = "TX_500"
        Me.TX_500.ReadOnly = True
        Me.TX_500.Size = New System.Drawing.Size(55, 21)
        Me.TX_500.TabIndex = 13
        Me.TX_500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_900
        '
        Me.TX_900.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_900.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_900.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_900.ForeColor = System.Drawing.Color.Black
        Me.TX_900.Location = New System.Drawing.Point(317, 664)
        Me.TX_900.Multiline = True
        Me.TX_900.Name = "TX_900"
        Me.TX_900.ReadOnly = True
        Me.TX_900.Size = New System.Drawing.Size(55, 21)
        Me.TX_900.TabIndex = 13
        Me.TX_900.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_4
        '
        Me.TX_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_4.ForeColor = System.Drawing.Color.Black
        Me.TX_4.Location = New System.Drawing.Point(218, 484)
        Me.TX_4.Multiline = True
        Me.TX_4.Name = "TX_4"
        Me.TX_4.ReadOnly = True
        Me.TX_4.Size = New System.Drawing.Size(55, 21)
        Me.TX_4.TabIndex = 13
        Me.TX_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_8
        '
        Me.TX_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_8.ForeColor = System.Drawing.Color.Black
        Me.TX_8.Location = New System.Drawing.Point(218, 514)
        Me.TX_8.Multiline = True
        Me.TX_8.Name = "TX_8"
        Me.TX_8.ReadOnly = True
        Me.TX_8.Size = New System.Drawing.Size(55, 21)
        Me.TX_8.TabIndex = 13
        Me.TX_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_30
        '
        Me.TX_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_30.ForeColor = System.Drawing.Color.Black
        Me.TX_30.Location = New System.Drawing.Point(218, 544)
        Me.TX_30.Multiline = True
        Me.TX_30.Name = "TX_30"
        Me.TX_30.ReadOnly = True
        Me.TX_30.Size = New System.Drawing.Size(55, 21)
        Me.TX_30.TabIndex = 13
        Me.TX_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_70
        '
        Me.TX_70.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_70.ForeColor = System.Drawing.Color.Black
        Me.TX_70.Location = New System.Drawing.Point(218, 574)
        Me.TX_70.Multiline = True
        Me.TX_70.Name = "TX_70"
        Me.TX_70.ReadOnly = True
        Me.TX_70.Size = New System.Drawing.Size(55, 21)
        Me.TX_70.TabIndex = 13
        Me.TX_70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_200
        '
        Me.TX_200.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_200.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_200.ForeColor = System.Drawing.Color.Black
        Me.TX_200.Location = New System.Drawing.Point(218, 604)
        Me.TX_200.Multiline = True
        Me.TX_200.Name = "TX_200"
        Me.TX_200.ReadOnly = True
        Me.TX_200.Size = New System.Drawing.Size(55, 21)
        Me.TX_200.TabIndex = 13
        Me.TX_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_600
        '
        Me.TX_600.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_600.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_600.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_600.ForeColor = System.Drawing.Color.Black
        Me.TX_600.Location = New System.Drawing.Point(218, 634)
        Me.TX_600.Multiline = True
        Me.TX_600.Name = "TX_600"
        Me.TX_600.ReadOnly = True
        Me.TX_600.Size = New System.Drawing.Size(55, 21)
        Me.TX_600.TabIndex = 13
        Me.TX_600.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_1000
        '
        Me.TX_1000.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_1000.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_1000.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_1000.ForeColor = System.Drawing.Color.Black
        Me.TX_1000.Location = New System.Drawing.Point(218, 664)
        Me.TX_1000.Multiline = True
        Me.TX_1000.Name = "TX_1000"
        Me.TX_1000.ReadOnly = True
        Me.TX_1000.Size = New System.Drawing.Size(55, 21)
        Me.TX_1000.TabIndex = 13
        Me.TX_1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_1_0
        '
        Me.TX_1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_1_0.ForeColor = System.Drawing.Color.Black
        Me.TX_1_0.Location = New System.Drawing.Point(119, 484)
        Me.TX_1_0.Multiline = True
        Me.TX_1_0.Name = "TX_1_0"
        Me.TX_1_0.ReadOnly = True
        Me.TX_1_0.Size = New System.Drawing.Size(55, 21)
        Me.TX_1_0.TabIndex = 13
        Me.TX_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_1_6
        '
        Me.TX_1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_1_6.ForeColor = System.Drawing.Color.Black
        Me.TX_1_6.Location = New System.Drawing.Point(119, 514)
        Me.TX_1_6.Multiline = True
        Me.TX_1_6.Name = "TX_1_6"
        Me.TX_1_6.ReadOnly = True
        Me.TX_1_6.Size = New System.Drawing.Size(55, 21)
        Me.TX_1_6.TabIndex = 13
        Me.TX_1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_1_10
        '
        Me.TX_1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_1_10.ForeColor = System.Drawing.Color.Black
        Me.TX_1_10.Location = New System.Drawing.Point(20, 484)
        Me.TX_1_10.Multiline = True
        Me.TX_1_10.Name = "TX_1_10"
        Me.TX_1_10.ReadOnly = True
        Me.TX_1_10.Size = New System.Drawing.Size(55, 21)
        Me.TX_1_10.TabIndex = 13
        Me.TX_1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX_5_400
        '
        Me.TX_5_400.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TX_5_400.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TX_5_400.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX_5_400.ForeColor = System.Drawing.Color.Black
        Me.TX_5_400.Location = New System.Drawing.Point(20, 514)
        Me.TX_5_400.Multiline = True
        Me.TX_5_400.Name = "TX_5_400"
        Me.TX_5_400.ReadOnly = True
        Me.TX_5_400.Size = New System.Drawing.Size(55, 21)
        Me.TX_5_400.TabIndex = 13
        Me.TX_5_400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB_NumCh
        '
        Me.LB_NumCh.AutoSize = True
        Me.LB_NumCh.BackColor = System.Drawing.Color.Transparent
        Me.LB_NumCh.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LB_NumCh.Location = New System.Drawing.Point(22, 409)
        Me.LB_NumCh.Name = "LB_NumCh"
        Me.LB_NumCh.Size = New System.Drawing.Size(0, 23)
        Me.LB_NumCh.TabIndex = 5
        '
        'LB_NumWd
        '
        Me.LB_NumWd.AutoSize = True
        Me.LB_NumWd.BackColor = System.Drawing.Color.Transparent
        Me.LB_NumWd.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LB_NumWd.Location = New System.Drawing.Point(536, 442)
        Me.LB_NumWd.Name = "LB_NumWd"
        Me.LB_NumWd.Size = New System.Drawing.Size(0, 23)
        Me.LB_NumWd.TabIndex = 5
        '
        'LB_NumRe
        '
        Me.LB_NumRe.AutoSize = True
        Me.LB_NumRe.BackColor = System.Drawing.Color.Transparent
        Me.LB_NumRe.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LB_NumRe.Location = New System.Drawing.Point(536, 409)
        Me.LB_NumRe.Name = "LB_NumRe"
        Me.LB_NumRe.Size = New System.Drawing.Size(0, 23)
        Me.LB_NumRe.TabIndex = 5
        '
        'RD_6
        '
        Me.RD_6.AutoSize = True
        Me.RD_6.BackColor = System.Drawing.Color.Transparent
        Me.RD_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RD_6.Location = New System.Drawing.Point(961, 668)
        Me.RD_6.Name = "RD_6"
        Me.RD_6.Size = New System.Drawing.Size(14, 13)
        Me.RD_6.TabIndex = 3
        Me.RD_6.UseVisualStyleBackColor = False
        '
        'LB_Hamza_
        '
        Me.LB_Hamza_.AutoSize = True
        Me.LB_Hamza_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Hamza_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Hamza_.Location = New System.Drawing.Point(783, 170)
        Me.LB_Hamza_.Name = "LB_Hamza_"
        Me.LB_Hamza_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Hamza_.TabIndex = 5
        '
        'LB_Elf_
        '
        Me.LB_Elf_.AutoSize = True
        Me.LB_Elf_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Elf_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Elf_.Location = New System.Drawing.Point(783, 201)
        Me.LB_Elf_.Name = "LB_Elf_"
        Me.LB_Elf_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Elf_.TabIndex = 12
        '
        'LB_Ha_
        '
        Me.LB_Ha_.AutoSize = True
        Me.LB_Ha_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ha_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ha_.Location = New System.Drawing.Point(783, 231)
        Me.LB_Ha_.Name = "LB_Ha_"
        Me.LB_Ha_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ha_.TabIndex = 11
        '
        'LB_Ta_
        '
        Me.LB_Ta_.AutoSize = True
        Me.LB_Ta_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ta_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ta_.Location = New System.Drawing.Point(783, 261)
        Me.LB_Ta_.Name = "LB_Ta_"
        Me.LB_Ta_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ta_.TabIndex = 10
        '
        'LB_Mem_
        '
        Me.LB_Mem_.AutoSize = True
        Me.LB_Mem_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Mem_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Mem_.Location = New System.Drawing.Point(783, 291)
        Me.LB_Mem_.Name = "LB_Mem_"
        Me.LB_Mem_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Mem_.TabIndex = 9
        '
        'LB_Fa_
        '
        Me.LB_Fa_.AutoSize = True
        Me.LB_Fa_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Fa_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Fa_.Location = New System.Drawing.Point(783, 321)
        Me.LB_Fa_.Name = "LB_Fa_"
        Me.LB_Fa_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Fa_.TabIndex = 8
        '
        'LB_Shen_
        '
        Me.LB_Shen_.AutoSize = True
        Me.LB_Shen_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Shen_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Shen_.Location = New System.Drawing.Point(783, 351)
        Me.LB_Shen_.Name = "LB_Shen_"
        Me.LB_Shen_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Shen_.TabIndex = 7
        '
        'LB_Thal_
        '
        Me.LB_Thal_.AutoSize = True
        Me.LB_Thal_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Thal_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Thal_.Location = New System.Drawing.Point(783, 381)
        Me.LB_Thal_.Name = "LB_Thal_"
        Me.LB_Thal_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Thal_.TabIndex = 6
        '
        'LB_Ba_
        '
        Me.LB_Ba_.AutoSize = True
        Me.LB_Ba_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ba_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ba_.Location = New System.Drawing.Point(528, 201)
        Me.LB_Ba_.Name = "LB_Ba_"
        Me.LB_Ba_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ba_.TabIndex = 5
        '
        'LB_Waw_
        '
        Me.LB_Waw_.AutoSize = True
        Me.LB_Waw_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Waw_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Waw_.Location = New System.Drawing.Point(528, 231)
        Me.LB_Waw_.Name = "LB_Waw_"
        Me.LB_Waw_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Waw_.TabIndex = 5
        '
        'LB_Ya_
        '
        Me.LB_Ya_.AutoSize = True
        Me.LB_Ya_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ya_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ya_.Location = New System.Drawing.Point(528, 261)
        Me.LB_Ya_.Name = "LB_Ya_"
        Me.LB_Ya_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ya_.TabIndex = 5
        '
        'LB_WawHamza_
        '
        Me.LB_WawHamza_.AutoSize = True
        Me.LB_WawHamza_.BackColor = System.Drawing.Color.Transparent
        Me.LB_WawHamza_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_WawHamza_.Location = New System.Drawing.Point(528, 170)
        Me.LB_WawHamza_.Name = "LB_WawHamza_"
        Me.LB_WawHamza_.Size = New System.Drawing.Size(0, 13)
        Me.LB_WawHamza_.TabIndex = 5
        '
        'LB_Non_
        '
        Me.LB_Non_.AutoSize = True
        Me.LB_Non_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Non_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Non_.Location = New System.Drawing.Point(528, 291)
        Me.LB_Non_.Name = "LB_Non_"
        Me.LB_Non_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Non_.TabIndex = 5
        '
        'LB_Sad_
        '
        Me.LB_Sad_.AutoSize = True
        Me.LB_Sad_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Sad_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Sad_.Location = New System.Drawing.Point(528, 321)
        Me.LB_Sad_.Name = "LB_Sad_"
        Me.LB_Sad_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Sad_.TabIndex = 5
        '
        'LB_Taa_
        '
        Me.LB_Taa_.AutoSize = True
        Me.LB_Taa_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Taa_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Taa_.Location = New System.Drawing.Point(528, 351)
        Me.LB_Taa_.Name = "LB_Taa_"
        Me.LB_Taa_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Taa_.TabIndex = 5
        '
        'LB_Dhad_
        '
        Me.LB_Dhad_.AutoSize = True
        Me.LB_Dhad_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Dhad_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Dhad_.Location = New System.Drawing.Point(528, 381)
        Me.LB_Dhad_.Name = "LB_Dhad_"
        Me.LB_Dhad_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Dhad_.TabIndex = 5
        '
        'LB_jem_
        '
        Me.LB_jem_.AutoSize = True
        Me.LB_jem_.BackColor = System.Drawing.Color.Transparent
        Me.LB_jem_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_jem_.Location = New System.Drawing.Point(274, 201)
        Me.LB_jem_.Name = "LB_jem_"
        Me.LB_jem_.Size = New System.Drawing.Size(0, 13)
        Me.LB_jem_.TabIndex = 5
        '
        'LB_Zay_
        '
        Me.LB_Zay_.AutoSize = True
        Me.LB_Zay_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Zay_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Zay_.Location = New System.Drawing.Point(274, 231)
        Me.LB_Zay_.Name = "LB_Zay_"
        Me.LB_Zay_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Zay_.TabIndex = 5
        '
        'LB_Kaf_
        '
        Me.LB_Kaf_.AutoSize = True
        Me.LB_Kaf_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Kaf_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Kaf_.Location = New System.Drawing.Point(274, 261)
        Me.LB_Kaf_.Name = "LB_Kaf_"
        Me.LB_Kaf_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Kaf_.TabIndex = 5
        '
        'LB_YaKorsee_
        '
        Me.LB_YaKorsee_.AutoSize = True
        Me.LB_YaKorsee_.BackColor = System.Drawing.Color.Transparent
        Me.LB_YaKorsee_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_YaKorsee_.Location = New System.Drawing.Point(274, 170)
        Me.LB_YaKorsee_.Name = "LB_YaKorsee_"
        Me.LB_YaKorsee_.Size = New System.Drawing.Size(0, 13)
        Me.LB_YaKorsee_.TabIndex = 5
        '
        'LB_Sen_
        '
        Me.LB_Sen_.AutoSize = True
        Me.LB_Sen_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Sen_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Sen_.Location = New System.Drawing.Point(274, 291)
        Me.LB_Sen_.Name = "LB_Sen_"
        Me.LB_Sen_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Sen_.TabIndex = 5
        '
        'LB_Qaf_
        '
        Me.LB_Qaf_.AutoSize = True
        Me.LB_Qaf_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Qaf_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Qaf_.Location = New System.Drawing.Point(274, 321)
        Me.LB_Qaf_.Name = "LB_Qaf_"
        Me.LB_Qaf_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Qaf_.TabIndex = 5
        '
        'LB_Tha_
        '
        Me.LB_Tha_.AutoSize = True
        Me.LB_Tha_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Tha_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Tha_.Location = New System.Drawing.Point(274, 351)
        Me.LB_Tha_.Name = "LB_Tha_"
        Me.LB_Tha_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Tha_.TabIndex = 5
        '
        'LB_Za_
        '
        Me.LB_Za_.AutoSize = True
        Me.LB_Za_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Za_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Za_.Location = New System.Drawing.Point(274, 381)
        Me.LB_Za_.Name = "LB_Za_"
        Me.LB_Za_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Za_.TabIndex = 5
        '
        'LB_Dal_
        '
        Me.LB_Dal_.AutoSize = True
        Me.LB_Dal_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Dal_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Dal_.Location = New System.Drawing.Point(13, 201)
        Me.LB_Dal_.Name = "LB_Dal_"
        Me.LB_Dal_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Dal_.TabIndex = 5
        '
        'LB_Haa_
        '
        Me.LB_Haa_.AutoSize = True
        Me.LB_Haa_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Haa_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Haa_.Location = New System.Drawing.Point(13, 231)
        Me.LB_Haa_.Name = "LB_Haa_"
        Me.LB_Haa_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Haa_.TabIndex = 5
        '
        'LB_Lam_
        '
        Me.LB_Lam_.AutoSize = True
        Me.LB_Lam_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Lam_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Lam_.Location = New System.Drawing.Point(13, 261)
        Me.LB_Lam_.Name = "LB_Lam_"
        Me.LB_Lam_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Lam_.TabIndex = 5
        '
        'LB_Aen_
        '
        Me.LB_Aen_.AutoSize = True
        Me.LB_Aen_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Aen_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Aen_.Location = New System.Drawing.Point(13, 291)
        Me.LB_Aen_.Name = "LB_Aen_"
        Me.LB_Aen_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Aen_.TabIndex = 5
        '
        'LB_Taaker_
        '
        Me.LB_Taaker_.AutoSize = True
        Me.LB_Taaker_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Taaker_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Taaker_.Location = New System.Drawing.Point(13, 170)
        Me.LB_Taaker_.Name = "LB_Taaker_"
        Me.LB_Taaker_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Taaker_.TabIndex = 5
        '
        'LB_Ra_
        '
        Me.LB_Ra_.AutoSize = True
        Me.LB_Ra_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ra_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ra_.Location = New System.Drawing.Point(13, 321)
        Me.LB_Ra_.Name = "LB_Ra_"
        Me.LB_Ra_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ra_.TabIndex = 5
        '
        'LB_Ka_
        '
        Me.LB_Ka_.AutoSize = True
        Me.LB_Ka_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Ka_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Ka_.Location = New System.Drawing.Point(13, 351)
        Me.LB_Ka_.Name = "LB_Ka_"
        Me.LB_Ka_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Ka_.TabIndex = 5
        '
        'LB_Gen_
        '
        Me.LB_Gen_.AutoSize = True
        Me.LB_Gen_.BackColor = System.Drawing.Color.Transparent
        Me.LB_Gen_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Gen_.Location = New System.Drawing.Point(13, 381)
        Me.LB_Gen_.Name = "LB_Gen_"
        Me.LB_Gen_.Size = New System.Drawing.Size(0, 13)
        Me.LB_Gen_.TabIndex = 5
        '
        'ChB_Sum
        '
        Me.ChB_Sum.AutoSize = True
        Me.ChB_Sum.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Sum.Checked = True
        Me.ChB_Sum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Sum.Enabled = False
        Me.ChB_Sum.Location = New System.Drawing.Point(959, 414)
        Me.ChB_Sum.Name = "ChB_Sum"
        Me.ChB_Sum.Size = New System.Drawing.Size(15, 14)
        Me.ChB_Sum.TabIndex = 15
        Me.ChB_Sum.UseVisualStyleBackColor = False
        '
        'ChB_Chars
        '
        Me.ChB_Chars.AutoSize = True
        Me.ChB_Chars.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Chars.Checked = True
        Me.ChB_Chars.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Chars.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChB_Chars.Location = New System.Drawing.Point(450, 414)
        Me.ChB_Chars.Name = "ChB_Chars"
        Me.ChB_Chars.Size = New System.Drawing.Size(15, 14)
        Me.ChB_Chars.TabIndex = 15
        Me.ChB_Chars.UseVisualStyleBackColor = False
        '
        'ChB_Words
        '
        Me.ChB_Words.AutoSize = True
        Me.ChB_Words.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Words.Checked = True
        Me.ChB_Words.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Words.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChB_Words.Location = New System.Drawing.Point(959, 447)
        Me.ChB_Words.Name = "ChB_Words"
        Me.ChB_Words.Size = New System.Drawing.Size(15, 14)
        Me.ChB_Words.TabIndex = 15
        Me.ChB_Words.UseVisualStyleBackColor = False
        '
        'ChB_ViewChars
        '
        Me.ChB_ViewChars.AutoSize = True
        Me.ChB_ViewChars.BackColor = System.Drawing.Color.Transparent
        Me.ChB_ViewChars.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChB_ViewChars.Location = New System.Drawing.Point(450, 447)
        Me.ChB_ViewChars.Name = "ChB_ViewChars"
        Me.ChB_ViewChars.Size = New System.Drawing.Size(15, 14)
        Me.ChB_ViewChars.TabIndex = 15
        Me.ChB_ViewChars.UseVisualStyleBackColor = False
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.HO
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.ChB_ViewChars)
        Me.Controls.Add(Me.ChB_Chars)
        Me.Controls.Add(Me.ChB_Words)
        Me.Controls.Add(Me.ChB_Sum)
        Me.Controls.Add(Me.TX_1000)
        Me.Controls.Add(Me.TX_900)
        Me.Controls.Add(Me.TX_800)
        Me.Controls.Add(Me.TX_700)
        Me.Controls.Add(Me.TX_600)
        Me.Controls.Add(Me.TX_500)
        Me.Controls.Add(Me.TX_400)
        Me.Controls.Add(Me.TX_300)
        Me.Controls.Add(Me.TX_200)
        Me.Controls.Add(Me.TX_100)
        Me.Controls.Add(Me.TX_90)
        Me.Controls.Add(Me.TX_80)
        Me.Controls.Add(Me.TX_5_400)
        Me.Controls.Add(Me.TX_70)
        Me.Controls.Add(Me.TX_60)
        Me.Controls.Add(Me.TX_50)
        Me.Controls.Add(Me.TX_1_10)
        Me.Controls.Add(Me.TX_40)
        Me.Controls.Add(Me.TX_30)
        Me.Controls.Add(Me.TX_20)
        Me.Controls.Add(Me.TX_10)
        Me.Controls.Add(Me.TX_1_6)
        Me.Controls.Add(Me.TX_9)
        Me.Controls.Add(Me.TX_8)
        Me.Controls.Add(Me.TX_7)
        Me.Controls.Add(Me.TX_6)
        Me.Controls.Add(Me.TX_1_0)
        Me.Controls.Add(Me.TX_5)
        Me.Controls.Add(Me.TX_4)
        Me.Controls.Add(Me.TX_3)
        Me.Controls.Add(Me.TX_2)
        Me.Controls.Add(Me.TX_1)
        Me.Controls.Add(Me.LB_Thal_)
        Me.Controls.Add(Me.LB_Shen_)
        Me.Controls.Add(Me.LB_Thal)
        Me.Controls.Add(Me.LB_Fa_)
        Me.Controls.Add(Me.LB_Shen)
        Me.Controls.Add(Me.LB_Mem_)
        Me.Controls.Add(Me.LB_Fa)
        Me.Controls.Add(Me.LB_Ta_)
        Me.Controls.Add(Me.LB_Mem)
        Me.Controls.Add(Me.LB_Ha_)
        Me.Controls.Add(Me.LB_Ta)
        Me.Controls.Add(Me.LB_Elf_)
        Me.Controls.Add(Me.LB_Ha)
        Me.Controls.Add(Me.LB_Elf)
        Me.Controls.Add(Me.LB_Gen_)
        Me.Controls.Add(Me.LB_Gen)
        Me.Controls.Add(Me.LB_Za_)
        Me.Controls.Add(Me.LB_Za)
        Me.Controls.Add(Me.LB_Dhad_)
        Me.Controls.Add(Me.LB_Ka_)
        Me.Controls.Add(Me.LB_Dhad)
        Me.Controls.Add(Me.LB_Ka)
        Me.Controls.Add(Me.LB_Tha_)
        Me.Controls.Add(Me.LB_Taa_)
        Me.Controls.Add(Me.LB_Tha)
        Me.Controls.Add(Me.LB_Ra_)
        Me.Controls.Add(Me.LB_Taa)
        Me.Controls.Add(Me.LB_Ra)
        Me.Controls.Add(Me.LB_Qaf_)
        Me.Controls.Add(Me.LB_Sad_)
        Me.Controls.Add(Me.LB_Qaf)
        Me.Controls.Add(Me.LB_Sad)
        Me.Controls.Add(Me.LB_Taaker_)
        Me.Controls.Add(Me.LB_NumRe)
        Me.Controls.Add(Me.LB_Taaker)
        Me.Controls.Add(Me.LB_Aen_)
        Me.Controls.Add(Me.LB_Sen_)
        Me.Controls.Add(Me.LB_Aen)
        Me.Controls.Add(Me.LB_Sen)
        Me.Controls.Add(Me.LB_YaKorsee_)
        Me.Controls.Add(Me.LB_Non_)
        Me.Controls.Add(Me.LB_YaKorsee)
        Me.Controls.Add(Me.LB_Lam_)
        Me.Controls.Add(Me.LB_Non)
        Me.Controls.Add(Me.LB_Lam)
        Me.Controls.Add(Me.LB_Kaf_)
        Me.Controls.Add(Me.LB_WawHamza_)
        Me.Controls.Add(Me.LB_Kaf)
        Me.Controls.Add(Me.LB_WawHamza)
        Me.Controls.Add(Me.LB_Ya_)
        Me.Controls.Add(Me.LB_NumWd)
        Me.Controls.Add(Me.LB_Haa_)
        Me.Controls.Add(Me.LB_Ya)
        Me.Controls.Add(Me.LB_Haa)
        Me.Controls.Add(Me.LB_Zay_)
        Me.Controls.Add(Me.LB_Hamza_)
        Me.Controls.Add(Me.LB_Zay)
        Me.Controls.Add(Me.LB_Hamza)
        Me.Controls.Add(Me.LB_Waw_)
        Me.Controls.Add(Me.LB_NumCh)
        Me.Controls.Add(Me.LB_Dal_)
        Me.Controls.Add(Me.LB_Waw)
        Me.Controls.Add(Me.LB_Dal)
        Me.Controls.Add(Me.LB_jem_)
        Me.Controls.Add(Me.LB_Ba_)
        Me.Controls.Add(Me.LB_Jem)
        Me.Controls.Add(Me.LB_Ba)
        Me.Controls.Add(Me.PB_BottonHome)
        Me.Controls.Add(Me.RD_4)
        Me.Controls.Add(Me.RD_6)
        Me.Controls.Add(Me.RD_5)
        Me.Controls.Add(Me.RD_3)
        Me.Controls.Add(Me.RD_2)
        Me.Controls.Add(Me.RD_1)
        Me.Controls.Add(Me.TX_InPut)
        Me.Controls.Add(Me.PB_Help)
        Me.Controls.Add(Me.PB_Minimize)
        Me.Controls.Add(Me.PB_Exit)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "0"
        CType(Me.PB_Exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Minimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_BottonHome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
