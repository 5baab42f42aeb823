<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GiochiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Air1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Air3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirDoubleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BallHarpoonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BallGunsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeetleRaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButterflightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunnyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GolferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JballToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabirintumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NightDashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PacfantasyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchlangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StarsMissionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TankWarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViperRallyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaInLineaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformazioniSulSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonButton18 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton14 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.KryptonBreadCrumbItem1 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.KryptonBreadCrumbItem2 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.KryptonBreadCrumbItem3 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.KryptonBreadCrumbItem6 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.KryptonBreadCrumbItem7 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.KryptonBreadCrumbItem4 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.KryptonBreadCrumbItem5 = New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem()
        Me.Chiudi = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Guida = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Info = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiochiToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(567, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GiochiToolStripMenuItem
        '
        Me.GiochiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Air1ToolStripMenuItem, Me.Air3ToolStripMenuItem, Me.AirDoubleToolStripMenuItem, Me.BallHarpoonsToolStripMenuItem, Me.BallGunsToolStripMenuItem, Me.BeetleRaceToolStripMenuItem, Me.ButterflightToolStripMenuItem, Me.DeathToolStripMenuItem, Me.FunnyToolStripMenuItem, Me.GolferToolStripMenuItem, Me.JballToolStripMenuItem, Me.LabirintumToolStripMenuItem, Me.NightDashToolStripMenuItem, Me.PacfantasyToolStripMenuItem, Me.SchlangeToolStripMenuItem, Me.StarsMissionToolStripMenuItem, Me.TankWarToolStripMenuItem, Me.ViperRallyToolStripMenuItem})
        Me.GiochiToolStripMenuItem.Name = "GiochiToolStripMenuItem"
        Me.GiochiToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.GiochiToolStripMenuItem.Text = "Play"
        '
        'Air1ToolStripMenuItem
        '
        Me.Air1ToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.Air1ToolStripMenuItem.Name = "Air1ToolStripMenuItem"
        Me.Air1ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.Air1ToolStripMenuItem.Text = "Air1"
        '
        'Air3ToolStripMenuItem
        '
        Me.Air3ToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.Air3ToolStripMenuItem.Name = "Air3ToolStripMenuItem"
        Me.Air3ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.Air3ToolStripMenuItem.Text = "Air3"
        '
        'AirDoubleToolStripMenuItem
        '
        Me.AirDoubleToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.AirDoubleToolStripMenuItem.Name = "AirDoubleToolStripMenuItem"
        Me.AirDoubleToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.AirDoubleToolStripMenuItem.Text = "Air Double"
        '
        'BallHarpoonsToolStripMenuItem
        '
        Me.BallHarpoonsToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.BallHarpoonsToolStripMenuItem.Name = "BallHarpoonsToolStripMenuItem"
        Me.BallHarpoonsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BallHarpoonsToolStripMenuItem.Text = "Ball && Harpoons"
        '
        'BallGunsToolStripMenuItem
        '
        Me.BallGunsToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.BallGunsToolStripMenuItem.Name = "BallGunsToolStripMenuItem"
        Me.BallGunsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BallGunsToolStripMenuItem.Text = "Ball Guns"
        '
        'BeetleRaceToolStripMenuItem
        '
        Me.BeetleRaceToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.BeetleRaceToolStripMenuItem.Name = "BeetleRaceToolStripMenuItem"
        Me.BeetleRaceToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BeetleRaceToolStripMenuItem.Text = "Beetle Race"
        '
        'ButterflightToolStripMenuItem
        '
        Me.ButterflightToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.ButterflightToolStripMenuItem.Name = "ButterflightToolStripMenuItem"
        Me.ButterflightToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ButterflightToolStripMenuItem.Text = "Butterflight"
        '
        'DeathToolStripMenuItem
        '
        Me.DeathToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.DeathToolStripMenuItem.Name = "DeathToolStripMenuItem"
        Me.DeathToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DeathToolStripMenuItem.Text = "Death"
        '
        'FunnyToolStripMenuItem
        '
        Me.FunnyToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.FunnyToolStripMenuItem.Name = "FunnyToolStripMenuItem"
        Me.FunnyToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.FunnyToolStripMenuItem.Text = "Funny"
        '
        'GolferToolStripMenuItem
        '
        Me.GolferToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.GolferToolStripMenuItem.Name = "GolferToolStripMenuItem"
        Me.GolferToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.GolferToolStripMenuItem.Text = "Golfer"
        '
        'JballToolStripMenuItem
        '
        Me.JballToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.JballToolStripMenuItem.Name = "JballToolStripMenuItem"
        Me.JballToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.JballToolStripMenuItem.Text = "Jball"
        '
        'LabirintumToolStripMenuItem
        '
        Me.LabirintumToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.LabirintumToolStripMenuItem.Name = "LabirintumToolStripMenuItem"
        Me.LabirintumToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LabirintumToolStripMenuItem.Text = "Labirintum"
        '
        'NightDashToolStripMenuItem
        '
        Me.NightDashToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.NightDashToolStripMenuItem.Name = "NightDashToolStripMenuItem"
        Me.NightDashToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.NightDashToolStripMenuItem.Text = "Night Dash"
        '
        'PacfantasyToolStripMenuItem
        '
        Me.PacfantasyToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.PacfantasyToolStripMenuItem.Name = "PacfantasyToolStripMenuItem"
        Me.PacfantasyToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PacfantasyToolStripMenuItem.Text = "Pacfantasy"
        '
        'SchlangeToolStripMenuItem
        '
        Me.SchlangeToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.SchlangeToolStripMenuItem.Name = "SchlangeToolStripMenuItem"
        Me.SchlangeToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.SchlangeToolStripMenuItem.Text = "Schlange"
        '
        'StarsMissionToolStripMenuItem
        '
        Me.StarsMissionToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.StarsMissionToolStripMenuItem.Name = "StarsMissionToolStripMenuItem"
        Me.StarsMissionToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.StarsMissionToolStripMenuItem.Text = "Stars Mission"
        '
        'TankWarToolStripMenuItem
        '
        Me.TankWarToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.TankWarToolStripMenuItem.Name = "TankWarToolStripMenuItem"
        Me.TankWarToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TankWarToolStripMenuItem.Text = "Tank War"
        '
        'ViperRallyToolStripMenuItem
        '
        Me.ViperRallyToolStripMenuItem.Image = My.Resources.Resources.avanti
        Me.ViperRallyToolStripMenuItem.Name = "ViperRallyToolStripMenuItem"
        Me.ViperRallyToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ViperRallyToolStripMenuItem.Text = "Viper Rally"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuidaInLineaToolStripMenuItem, Me.ToolStripSeparator5, Me.InformazioniSulSoftwareToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'GuidaInLineaToolStripMenuItem
        '
        Me.GuidaInLineaToolStripMenuItem.Image = My.Resources.Resources.help5_24
        Me.GuidaInLineaToolStripMenuItem.Name = "GuidaInLineaToolStripMenuItem"
        Me.GuidaInLineaToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.GuidaInLineaToolStripMenuItem.Text = "Help && Support"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(159, 6)
        '
        'InformazioniSulSoftwareToolStripMenuItem
        '
        Me.InformazioniSulSoftwareToolStripMenuItem.Image = My.Resources.Resources.info1_24
        Me.InformazioniSulSoftwareToolStripMenuItem.Name = "InformazioniSulSoftwareToolStripMenuItem"
        Me.InformazioniSulSoftwareToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.InformazioniSulSoftwareToolStripMenuItem.Text = "Info"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton18)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton17)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton16)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton15)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton14)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton13)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton12)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton11)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton10)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton9)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton8)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton7)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton6)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel1.Controls.Add(Me.StatusStrip1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 55)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(567, 345)
        Me.KryptonPanel1.TabIndex = 2
        '
        'KryptonButton18
        '
        Me.KryptonButton18.Location = New System.Drawing.Point(457, 26)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton18.TabIndex = 23
        Me.KryptonButton18.Values.Text = "Golfer"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(125, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(321, 298)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'KryptonButton17
        '
        Me.KryptonButton17.Location = New System.Drawing.Point(457, 250)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton17.TabIndex = 17
        Me.KryptonButton17.Values.Text = "Tank war"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.Location = New System.Drawing.Point(457, 218)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton16.TabIndex = 16
        Me.KryptonButton16.Values.Text = "Stars Mission"
        '
        'KryptonButton15
        '
        Me.KryptonButton15.Location = New System.Drawing.Point(457, 186)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton15.TabIndex = 15
        Me.KryptonButton15.Values.Text = "Schlange"
        '
        'KryptonButton14
        '
        Me.KryptonButton14.Location = New System.Drawing.Point(457, 154)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton14.TabIndex = 14
        Me.KryptonButton14.Values.Text = "Pacfantasy"
        '
        'KryptonButton13
        '
        Me.KryptonButton13.Location = New System.Drawing.Point(457, 122)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton13.TabIndex = 13
        Me.KryptonButton13.Values.Text = "Night Dash"
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(457, 90)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton12.TabIndex = 12
        Me.KryptonButton12.Values.Text = "Labirintum"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(457, 282)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton11.TabIndex = 11
        Me.KryptonButton11.Values.Text = "Viper Rally"
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Location = New System.Drawing.Point(0, 218)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton10.TabIndex = 10
        Me.KryptonButton10.Values.Text = "Butterflight"
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(457, 58)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton9.TabIndex = 9
        Me.KryptonButton9.Values.Text = "Jball"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Location = New System.Drawing.Point(0, 282)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton8.TabIndex = 8
        Me.KryptonButton8.Values.Text = "Funny"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(0, 250)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton7.TabIndex = 7
        Me.KryptonButton7.Values.Text = "Death"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Location = New System.Drawing.Point(0, 186)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton6.TabIndex = 6
        Me.KryptonButton6.Values.Text = "Beetle Race"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(0, 154)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton5.TabIndex = 5
        Me.KryptonButton5.Values.Text = "Ball Guns"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(0, 122)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton4.TabIndex = 4
        Me.KryptonButton4.Values.Text = "Ball && Harpoons"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(0, 90)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton3.TabIndex = 3
        Me.KryptonButton3.Values.Text = "Air Double"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(0, 58)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton2.TabIndex = 2
        Me.KryptonButton2.Values.Text = "Air3"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(0, 26)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(110, 26)
        Me.KryptonButton1.TabIndex = 1
        Me.KryptonButton1.Values.Text = "Air1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 323)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(567, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(552, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "www.jeckodevelopment.com"
        '
        'KryptonBreadCrumbItem1
        '
        Me.KryptonBreadCrumbItem1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem() {Me.KryptonBreadCrumbItem2, Me.KryptonBreadCrumbItem3, Me.KryptonBreadCrumbItem6, Me.KryptonBreadCrumbItem7})
        Me.KryptonBreadCrumbItem1.ShortText = "Giochi"
        '
        'KryptonBreadCrumbItem2
        '
        Me.KryptonBreadCrumbItem2.ShortText = "Air1"
        '
        'KryptonBreadCrumbItem3
        '
        Me.KryptonBreadCrumbItem3.ShortText = "Air3"
        '
        'KryptonBreadCrumbItem6
        '
        Me.KryptonBreadCrumbItem6.ShortText = "Air Double"
        '
        'KryptonBreadCrumbItem7
        '
        Me.KryptonBreadCrumbItem7.ShortText = "Ball & Harpoons"
        '
        'KryptonBreadCrumbItem4
        '
        Me.KryptonBreadCrumbItem4.ShortText = "ListItem"
        '
        'KryptonBreadCrumbItem5
        '
        Me.KryptonBreadCrumbItem5.ShortText = "ListItem"
        '
        'Chiudi
        '
        Me.Chiudi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Chiudi.Image = My.Resources.Resources.shut1_24
        Me.Chiudi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Chiudi.Name = "Chiudi"
        Me.Chiudi.Size = New System.Drawing.Size(28, 28)
        Me.Chiudi.Text = "Close"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'Guida
        '
        Me.Guida.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Guida.Image = My.Resources.Resources.help5_24
        Me.Guida.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Guida.Name = "Guida"
        Me.Guida.Size = New System.Drawing.Size(28, 28)
        Me.Guida.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'Info
        '
        Me.Info.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Info.Image = My.Resources.Resources.info1_24
        Me.Info.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(28, 28)
        Me.Info.Text = "Info"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Chiudi, Me.ToolStripSeparator1, Me.Guida, Me.ToolStripSeparator2, Me.Info, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(567, 31)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Image = My.Resources.Resources.jd_blue_all
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(101, 28)
        Me.ToolStripLabel1.Text = "Game Pack 19"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 400)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game Pack 19 - Zalbetix Development"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GiochiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Air1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Air3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirDoubleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BallHarpoonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BallGunsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeetleRaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunnyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JballToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabirintumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NightDashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PacfantasyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchlangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StarsMissionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TankWarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViperRallyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidaInLineaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniSulSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonBreadCrumbItem1 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents KryptonBreadCrumbItem2 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents KryptonBreadCrumbItem3 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents KryptonBreadCrumbItem4 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents KryptonBreadCrumbItem6 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents KryptonBreadCrumbItem7 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents KryptonBreadCrumbItem5 As ComponentFactory.Krypton.Toolkit.KryptonBreadCrumbItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton16 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton15 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton14 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton13 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButterflightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonButton18 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GolferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Chiudi As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Guida As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Info As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel

End Class
