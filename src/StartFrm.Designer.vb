<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartFrm))
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.clubIconPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnWafa = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnGreatOlympicsFC = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnShowClubList = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnTechimanElevenWonders = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnElminaSharks = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnMedeama = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnEbusuaDwarfs = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnLibertyProfessionals = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnDreamsFC = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnLegonCities = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnBerekumChelsea = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnKingFaisal = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnBechemUnited = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnKarelaUnited = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnAshantiGold = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnInterAllies = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnHeartsOfOak = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnAsanteKotoko = New Bunifu.Framework.UI.BunifuImageButton()
        Me.btnAduanaStars = New Bunifu.Framework.UI.BunifuImageButton()
        Me.clubListPanel = New System.Windows.Forms.Panel()
        Me.btnProceed = New System.Windows.Forms.Button()
        Me.cmbSelectClub = New System.Windows.Forms.ComboBox()
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerdbDataSet3 = New VeldaTor.playerdbDataSet3()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnShowClubLogo = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.BunifuElipse2 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BunifuElipse3 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.ClubsTableAdapter = New VeldaTor.playerdbDataSet3TableAdapters.clubsTableAdapter()
        Me.lblMinimise = New System.Windows.Forms.Label()
        Me.clubIconPanel.SuspendLayout()
        CType(Me.btnWafa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGreatOlympicsFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTechimanElevenWonders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnElminaSharks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMedeama, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEbusuaDwarfs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLibertyProfessionals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDreamsFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLegonCities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBerekumChelsea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKingFaisal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBechemUnited, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKarelaUnited, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAshantiGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnInterAllies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHeartsOfOak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAsanteKotoko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAduanaStars, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.clubListPanel.SuspendLayout()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerdbDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'clubIconPanel
        '
        Me.clubIconPanel.BackColor = System.Drawing.Color.Transparent
        Me.clubIconPanel.Controls.Add(Me.Label3)
        Me.clubIconPanel.Controls.Add(Me.btnWafa)
        Me.clubIconPanel.Controls.Add(Me.btnGreatOlympicsFC)
        Me.clubIconPanel.Controls.Add(Me.btnShowClubList)
        Me.clubIconPanel.Controls.Add(Me.btnTechimanElevenWonders)
        Me.clubIconPanel.Controls.Add(Me.btnElminaSharks)
        Me.clubIconPanel.Controls.Add(Me.btnMedeama)
        Me.clubIconPanel.Controls.Add(Me.btnEbusuaDwarfs)
        Me.clubIconPanel.Controls.Add(Me.btnLibertyProfessionals)
        Me.clubIconPanel.Controls.Add(Me.btnDreamsFC)
        Me.clubIconPanel.Controls.Add(Me.btnLegonCities)
        Me.clubIconPanel.Controls.Add(Me.btnBerekumChelsea)
        Me.clubIconPanel.Controls.Add(Me.btnKingFaisal)
        Me.clubIconPanel.Controls.Add(Me.btnBechemUnited)
        Me.clubIconPanel.Controls.Add(Me.btnKarelaUnited)
        Me.clubIconPanel.Controls.Add(Me.btnAshantiGold)
        Me.clubIconPanel.Controls.Add(Me.btnInterAllies)
        Me.clubIconPanel.Controls.Add(Me.btnHeartsOfOak)
        Me.clubIconPanel.Controls.Add(Me.btnAsanteKotoko)
        Me.clubIconPanel.Controls.Add(Me.btnAduanaStars)
        Me.clubIconPanel.Location = New System.Drawing.Point(0, 128)
        Me.clubIconPanel.Name = "clubIconPanel"
        Me.clubIconPanel.Size = New System.Drawing.Size(792, 288)
        Me.clubIconPanel.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Aileron SemiBold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(320, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Select your club"
        '
        'btnWafa
        '
        Me.btnWafa.BackColor = System.Drawing.Color.Transparent
        Me.btnWafa.Image = My.Resources.Resources.West_Africa_Football_Acadamy
        Me.btnWafa.ImageActive = Nothing
        Me.btnWafa.Location = New System.Drawing.Point(720, 144)
        Me.btnWafa.Name = "btnWafa"
        Me.btnWafa.Size = New System.Drawing.Size(56, 71)
        Me.btnWafa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnWafa.TabIndex = 7
        Me.btnWafa.TabStop = False
        Me.btnWafa.Zoom = 10
        '
        'btnGreatOlympicsFC
        '
        Me.btnGreatOlympicsFC.BackColor = System.Drawing.Color.Transparent
        Me.btnGreatOlympicsFC.Image = My.Resources.Resources.Accra_Great_Olympics_FC1
        Me.btnGreatOlympicsFC.ImageActive = Nothing
        Me.btnGreatOlympicsFC.Location = New System.Drawing.Point(720, 48)
        Me.btnGreatOlympicsFC.Name = "btnGreatOlympicsFC"
        Me.btnGreatOlympicsFC.Size = New System.Drawing.Size(56, 71)
        Me.btnGreatOlympicsFC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnGreatOlympicsFC.TabIndex = 7
        Me.btnGreatOlympicsFC.TabStop = False
        Me.btnGreatOlympicsFC.Zoom = 10
        '
        'btnShowClubList
        '
        Me.btnShowClubList.Activecolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnShowClubList.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnShowClubList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowClubList.BorderRadius = 5
        Me.btnShowClubList.ButtonText = "Show club list view"
        Me.btnShowClubList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowClubList.Iconcolor = System.Drawing.Color.Transparent
        Me.btnShowClubList.Iconimage = CType(resources.GetObject("btnShowClubList.Iconimage"), System.Drawing.Image)
        Me.btnShowClubList.Iconimage_right = Nothing
        Me.btnShowClubList.Iconimage_right_Selected = Nothing
        Me.btnShowClubList.Iconimage_Selected = Nothing
        Me.btnShowClubList.IconZoom = 90.0R
        Me.btnShowClubList.IsTab = False
        Me.btnShowClubList.Location = New System.Drawing.Point(304, 240)
        Me.btnShowClubList.Name = "btnShowClubList"
        Me.btnShowClubList.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnShowClubList.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShowClubList.OnHoverTextColor = System.Drawing.Color.White
        Me.btnShowClubList.selected = False
        Me.btnShowClubList.Size = New System.Drawing.Size(184, 24)
        Me.btnShowClubList.TabIndex = 8
        Me.btnShowClubList.Textcolor = System.Drawing.Color.White
        Me.btnShowClubList.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'btnTechimanElevenWonders
        '
        Me.btnTechimanElevenWonders.BackColor = System.Drawing.Color.Transparent
        Me.btnTechimanElevenWonders.Image = My.Resources.Resources.Techiman_Eleven_Wonders_FC
        Me.btnTechimanElevenWonders.ImageActive = Nothing
        Me.btnTechimanElevenWonders.Location = New System.Drawing.Point(632, 144)
        Me.btnTechimanElevenWonders.Name = "btnTechimanElevenWonders"
        Me.btnTechimanElevenWonders.Size = New System.Drawing.Size(56, 71)
        Me.btnTechimanElevenWonders.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnTechimanElevenWonders.TabIndex = 7
        Me.btnTechimanElevenWonders.TabStop = False
        Me.btnTechimanElevenWonders.Zoom = 10
        '
        'btnElminaSharks
        '
        Me.btnElminaSharks.BackColor = System.Drawing.Color.Transparent
        Me.btnElminaSharks.Image = My.Resources.Resources.Elmina_Sharks_FC
        Me.btnElminaSharks.ImageActive = Nothing
        Me.btnElminaSharks.Location = New System.Drawing.Point(632, 48)
        Me.btnElminaSharks.Name = "btnElminaSharks"
        Me.btnElminaSharks.Size = New System.Drawing.Size(56, 71)
        Me.btnElminaSharks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnElminaSharks.TabIndex = 7
        Me.btnElminaSharks.TabStop = False
        Me.btnElminaSharks.Zoom = 10
        '
        'btnMedeama
        '
        Me.btnMedeama.BackColor = System.Drawing.Color.Transparent
        Me.btnMedeama.Image = My.Resources.Resources.Medeama_FC
        Me.btnMedeama.ImageActive = Nothing
        Me.btnMedeama.Location = New System.Drawing.Point(544, 144)
        Me.btnMedeama.Name = "btnMedeama"
        Me.btnMedeama.Size = New System.Drawing.Size(56, 71)
        Me.btnMedeama.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnMedeama.TabIndex = 6
        Me.btnMedeama.TabStop = False
        Me.btnMedeama.Zoom = 10
        '
        'btnEbusuaDwarfs
        '
        Me.btnEbusuaDwarfs.BackColor = System.Drawing.Color.Transparent
        Me.btnEbusuaDwarfs.Image = My.Resources.Resources.Ebusua_Dwarfs_FC
        Me.btnEbusuaDwarfs.ImageActive = Nothing
        Me.btnEbusuaDwarfs.Location = New System.Drawing.Point(544, 48)
        Me.btnEbusuaDwarfs.Name = "btnEbusuaDwarfs"
        Me.btnEbusuaDwarfs.Size = New System.Drawing.Size(56, 71)
        Me.btnEbusuaDwarfs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnEbusuaDwarfs.TabIndex = 6
        Me.btnEbusuaDwarfs.TabStop = False
        Me.btnEbusuaDwarfs.Zoom = 10
        '
        'btnLibertyProfessionals
        '
        Me.btnLibertyProfessionals.BackColor = System.Drawing.Color.Transparent
        Me.btnLibertyProfessionals.Image = My.Resources.Resources.Accra_Liberty_Professionals
        Me.btnLibertyProfessionals.ImageActive = Nothing
        Me.btnLibertyProfessionals.Location = New System.Drawing.Point(456, 144)
        Me.btnLibertyProfessionals.Name = "btnLibertyProfessionals"
        Me.btnLibertyProfessionals.Size = New System.Drawing.Size(56, 71)
        Me.btnLibertyProfessionals.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnLibertyProfessionals.TabIndex = 5
        Me.btnLibertyProfessionals.TabStop = False
        Me.btnLibertyProfessionals.Zoom = 10
        '
        'btnDreamsFC
        '
        Me.btnDreamsFC.BackColor = System.Drawing.Color.Transparent
        Me.btnDreamsFC.Image = My.Resources.Resources.Dreams_FC
        Me.btnDreamsFC.ImageActive = Nothing
        Me.btnDreamsFC.Location = New System.Drawing.Point(456, 48)
        Me.btnDreamsFC.Name = "btnDreamsFC"
        Me.btnDreamsFC.Size = New System.Drawing.Size(56, 71)
        Me.btnDreamsFC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnDreamsFC.TabIndex = 5
        Me.btnDreamsFC.TabStop = False
        Me.btnDreamsFC.Zoom = 10
        '
        'btnLegonCities
        '
        Me.btnLegonCities.BackColor = System.Drawing.Color.Transparent
        Me.btnLegonCities.Image = My.Resources.Resources.Legon_Cities
        Me.btnLegonCities.ImageActive = Nothing
        Me.btnLegonCities.Location = New System.Drawing.Point(368, 144)
        Me.btnLegonCities.Name = "btnLegonCities"
        Me.btnLegonCities.Size = New System.Drawing.Size(56, 71)
        Me.btnLegonCities.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnLegonCities.TabIndex = 4
        Me.btnLegonCities.TabStop = False
        Me.btnLegonCities.Zoom = 10
        '
        'btnBerekumChelsea
        '
        Me.btnBerekumChelsea.BackColor = System.Drawing.Color.Transparent
        Me.btnBerekumChelsea.Image = My.Resources.Resources.Berekum_Chelsea_FC
        Me.btnBerekumChelsea.ImageActive = Nothing
        Me.btnBerekumChelsea.Location = New System.Drawing.Point(368, 48)
        Me.btnBerekumChelsea.Name = "btnBerekumChelsea"
        Me.btnBerekumChelsea.Size = New System.Drawing.Size(56, 71)
        Me.btnBerekumChelsea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnBerekumChelsea.TabIndex = 4
        Me.btnBerekumChelsea.TabStop = False
        Me.btnBerekumChelsea.Zoom = 10
        '
        'btnKingFaisal
        '
        Me.btnKingFaisal.BackColor = System.Drawing.Color.Transparent
        Me.btnKingFaisal.Image = My.Resources.Resources.King_Faisal_FC
        Me.btnKingFaisal.ImageActive = Nothing
        Me.btnKingFaisal.Location = New System.Drawing.Point(280, 144)
        Me.btnKingFaisal.Name = "btnKingFaisal"
        Me.btnKingFaisal.Size = New System.Drawing.Size(56, 71)
        Me.btnKingFaisal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnKingFaisal.TabIndex = 3
        Me.btnKingFaisal.TabStop = False
        Me.btnKingFaisal.Zoom = 10
        '
        'btnBechemUnited
        '
        Me.btnBechemUnited.BackColor = System.Drawing.Color.Transparent
        Me.btnBechemUnited.Image = My.Resources.Resources.Bechem_United_FC
        Me.btnBechemUnited.ImageActive = Nothing
        Me.btnBechemUnited.Location = New System.Drawing.Point(280, 48)
        Me.btnBechemUnited.Name = "btnBechemUnited"
        Me.btnBechemUnited.Size = New System.Drawing.Size(56, 71)
        Me.btnBechemUnited.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnBechemUnited.TabIndex = 3
        Me.btnBechemUnited.TabStop = False
        Me.btnBechemUnited.Zoom = 10
        '
        'btnKarelaUnited
        '
        Me.btnKarelaUnited.BackColor = System.Drawing.Color.Transparent
        Me.btnKarelaUnited.Image = My.Resources.Resources.Karela_United_FC
        Me.btnKarelaUnited.ImageActive = Nothing
        Me.btnKarelaUnited.Location = New System.Drawing.Point(192, 144)
        Me.btnKarelaUnited.Name = "btnKarelaUnited"
        Me.btnKarelaUnited.Size = New System.Drawing.Size(56, 71)
        Me.btnKarelaUnited.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnKarelaUnited.TabIndex = 2
        Me.btnKarelaUnited.TabStop = False
        Me.btnKarelaUnited.Zoom = 10
        '
        'btnAshantiGold
        '
        Me.btnAshantiGold.BackColor = System.Drawing.Color.Transparent
        Me.btnAshantiGold.Image = My.Resources.Resources.Ashanti_Gold_Sporting_Club
        Me.btnAshantiGold.ImageActive = Nothing
        Me.btnAshantiGold.Location = New System.Drawing.Point(192, 48)
        Me.btnAshantiGold.Name = "btnAshantiGold"
        Me.btnAshantiGold.Size = New System.Drawing.Size(56, 71)
        Me.btnAshantiGold.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnAshantiGold.TabIndex = 2
        Me.btnAshantiGold.TabStop = False
        Me.btnAshantiGold.Zoom = 10
        '
        'btnInterAllies
        '
        Me.btnInterAllies.BackColor = System.Drawing.Color.Transparent
        Me.btnInterAllies.Image = My.Resources.Resources.Inter_Allies_FC
        Me.btnInterAllies.ImageActive = Nothing
        Me.btnInterAllies.Location = New System.Drawing.Point(104, 144)
        Me.btnInterAllies.Name = "btnInterAllies"
        Me.btnInterAllies.Size = New System.Drawing.Size(56, 71)
        Me.btnInterAllies.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnInterAllies.TabIndex = 1
        Me.btnInterAllies.TabStop = False
        Me.btnInterAllies.Zoom = 10
        '
        'btnHeartsOfOak
        '
        Me.btnHeartsOfOak.BackColor = System.Drawing.Color.Transparent
        Me.btnHeartsOfOak.Image = My.Resources.Resources.Accra_Hearts_of_OAK_SC
        Me.btnHeartsOfOak.ImageActive = Nothing
        Me.btnHeartsOfOak.Location = New System.Drawing.Point(16, 144)
        Me.btnHeartsOfOak.Name = "btnHeartsOfOak"
        Me.btnHeartsOfOak.Size = New System.Drawing.Size(56, 71)
        Me.btnHeartsOfOak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnHeartsOfOak.TabIndex = 0
        Me.btnHeartsOfOak.TabStop = False
        Me.btnHeartsOfOak.Zoom = 10
        '
        'btnAsanteKotoko
        '
        Me.btnAsanteKotoko.BackColor = System.Drawing.Color.Transparent
        Me.btnAsanteKotoko.Image = My.Resources.Resources.Asante_Kotoko_SC
        Me.btnAsanteKotoko.ImageActive = Nothing
        Me.btnAsanteKotoko.Location = New System.Drawing.Point(104, 48)
        Me.btnAsanteKotoko.Name = "btnAsanteKotoko"
        Me.btnAsanteKotoko.Size = New System.Drawing.Size(56, 71)
        Me.btnAsanteKotoko.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnAsanteKotoko.TabIndex = 1
        Me.btnAsanteKotoko.TabStop = False
        Me.btnAsanteKotoko.Zoom = 10
        '
        'btnAduanaStars
        '
        Me.btnAduanaStars.BackColor = System.Drawing.Color.Transparent
        Me.btnAduanaStars.Image = My.Resources.Resources.Aduana_Stars_FC
        Me.btnAduanaStars.ImageActive = Nothing
        Me.btnAduanaStars.Location = New System.Drawing.Point(16, 48)
        Me.btnAduanaStars.Name = "btnAduanaStars"
        Me.btnAduanaStars.Size = New System.Drawing.Size(56, 71)
        Me.btnAduanaStars.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnAduanaStars.TabIndex = 0
        Me.btnAduanaStars.TabStop = False
        Me.btnAduanaStars.Zoom = 10
        '
        'clubListPanel
        '
        Me.clubListPanel.BackColor = System.Drawing.Color.Transparent
        Me.clubListPanel.Controls.Add(Me.btnProceed)
        Me.clubListPanel.Controls.Add(Me.cmbSelectClub)
        Me.clubListPanel.Controls.Add(Me.Label2)
        Me.clubListPanel.Controls.Add(Me.btnShowClubLogo)
        Me.clubListPanel.Location = New System.Drawing.Point(0, 104)
        Me.clubListPanel.Name = "clubListPanel"
        Me.clubListPanel.Size = New System.Drawing.Size(792, 288)
        Me.clubListPanel.TabIndex = 2
        Me.clubListPanel.Visible = False
        '
        'btnProceed
        '
        Me.btnProceed.BackColor = System.Drawing.Color.DarkRed
        Me.btnProceed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProceed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProceed.Font = New System.Drawing.Font("Helvetica", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProceed.ForeColor = System.Drawing.Color.White
        Me.btnProceed.Location = New System.Drawing.Point(328, 129)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(136, 31)
        Me.btnProceed.TabIndex = 10
        Me.btnProceed.Text = "Proceed"
        Me.btnProceed.UseVisualStyleBackColor = False
        '
        'cmbSelectClub
        '
        Me.cmbSelectClub.BackColor = System.Drawing.Color.White
        Me.cmbSelectClub.DataSource = Me.ClubsBindingSource
        Me.cmbSelectClub.DisplayMember = "clubName"
        Me.cmbSelectClub.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectClub.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectClub.FormattingEnabled = True
        Me.cmbSelectClub.ItemHeight = 19
        Me.cmbSelectClub.Location = New System.Drawing.Point(256, 72)
        Me.cmbSelectClub.Name = "cmbSelectClub"
        Me.cmbSelectClub.Size = New System.Drawing.Size(272, 27)
        Me.cmbSelectClub.TabIndex = 9
        '
        'ClubsBindingSource
        '
        Me.ClubsBindingSource.DataMember = "clubs"
        Me.ClubsBindingSource.DataSource = Me.PlayerdbDataSet3
        '
        'PlayerdbDataSet3
        '
        Me.PlayerdbDataSet3.DataSetName = "playerdbDataSet3"
        Me.PlayerdbDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Aileron SemiBold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(320, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Select your club"
        '
        'btnShowClubLogo
        '
        Me.btnShowClubLogo.Activecolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnShowClubLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnShowClubLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowClubLogo.BorderRadius = 5
        Me.btnShowClubLogo.ButtonText = "Show club logo view"
        Me.btnShowClubLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowClubLogo.Iconcolor = System.Drawing.Color.Transparent
        Me.btnShowClubLogo.Iconimage = CType(resources.GetObject("btnShowClubLogo.Iconimage"), System.Drawing.Image)
        Me.btnShowClubLogo.Iconimage_right = Nothing
        Me.btnShowClubLogo.Iconimage_right_Selected = Nothing
        Me.btnShowClubLogo.Iconimage_Selected = Nothing
        Me.btnShowClubLogo.IconZoom = 90.0R
        Me.btnShowClubLogo.IsTab = False
        Me.btnShowClubLogo.Location = New System.Drawing.Point(304, 264)
        Me.btnShowClubLogo.Name = "btnShowClubLogo"
        Me.btnShowClubLogo.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnShowClubLogo.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShowClubLogo.OnHoverTextColor = System.Drawing.Color.White
        Me.btnShowClubLogo.selected = False
        Me.btnShowClubLogo.Size = New System.Drawing.Size(184, 24)
        Me.btnShowClubLogo.TabIndex = 8
        Me.btnShowClubLogo.Textcolor = System.Drawing.Color.White
        Me.btnShowClubLogo.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClose.Font = New System.Drawing.Font("Aileron SemiBold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblClose.Location = New System.Drawing.Point(760, 0)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(20, 23)
        Me.lblClose.TabIndex = 3
        Me.lblClose.Text = "x"
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 15
        Me.BunifuElipse2.TargetControl = Me.PictureBox2
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.EVTAVEL_goes_to_elections
        Me.PictureBox2.Location = New System.Drawing.Point(648, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(136, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.playerms_logo
        Me.PictureBox1.Location = New System.Drawing.Point(8, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(256, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 5
        Me.BunifuElipse3.TargetControl = Me.btnProceed
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'lblMinimise
        '
        Me.lblMinimise.AutoSize = True
        Me.lblMinimise.BackColor = System.Drawing.Color.Transparent
        Me.lblMinimise.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMinimise.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimise.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMinimise.Location = New System.Drawing.Point(736, -8)
        Me.lblMinimise.Name = "lblMinimise"
        Me.lblMinimise.Size = New System.Drawing.Size(22, 27)
        Me.lblMinimise.TabIndex = 3
        Me.lblMinimise.Text = "_"
        Me.lblMinimise.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StartFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.bkg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 411)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.clubListPanel)
        Me.Controls.Add(Me.lblMinimise)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.clubIconPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StartFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pick your club"
        Me.clubIconPanel.ResumeLayout(False)
        Me.clubIconPanel.PerformLayout()
        CType(Me.btnWafa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGreatOlympicsFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTechimanElevenWonders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnElminaSharks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMedeama, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEbusuaDwarfs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLibertyProfessionals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDreamsFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLegonCities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBerekumChelsea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKingFaisal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBechemUnited, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKarelaUnited, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAshantiGold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnInterAllies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHeartsOfOak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAsanteKotoko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAduanaStars, System.ComponentModel.ISupportInitialize).EndInit()
        Me.clubListPanel.ResumeLayout(False)
        Me.clubListPanel.PerformLayout()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerdbDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents clubIconPanel As Panel
    Friend WithEvents btnAduanaStars As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents lblClose As Label
    Friend WithEvents BunifuElipse2 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents btnAsanteKotoko As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnWafa As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnGreatOlympicsFC As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnTechimanElevenWonders As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnElminaSharks As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnMedeama As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnEbusuaDwarfs As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnLibertyProfessionals As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnDreamsFC As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnLegonCities As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnBerekumChelsea As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnKingFaisal As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnBechemUnited As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnKarelaUnited As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnAshantiGold As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnInterAllies As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents btnHeartsOfOak As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Label2 As Label
    Friend WithEvents btnShowClubList As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents clubListPanel As Panel
    Friend WithEvents btnShowClubLogo As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents Label3 As Label
    Friend WithEvents cmbSelectClub As ComboBox
    Friend WithEvents btnProceed As Button
    Friend WithEvents BunifuElipse3 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents PlayerdbDataSet3 As playerdbDataSet3
    Friend WithEvents ClubsBindingSource As BindingSource
    Friend WithEvents ClubsTableAdapter As playerdbDataSet3TableAdapters.clubsTableAdapter
    Friend WithEvents lblMinimise As Label
End Class
