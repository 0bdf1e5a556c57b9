<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RegisteredPlayersForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegisteredPlayersForm))
        Me.dgvRegistered = New System.Windows.Forms.DataGridView()
        Me.PlayerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOfBirthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayerNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerdbDataSet2 = New VeldaTor.playerdbDataSet2()
        Me.PlayersTableAdapter = New VeldaTor.playerdbDataSet2TableAdapters.playersTableAdapter()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnRegisterPlayer = New System.Windows.Forms.Button()
        Me.btnUpdateInfo = New System.Windows.Forms.Button()
        Me.BunifuElipse2 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.BunifuElipse3 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.lblClose = New System.Windows.Forms.Label()
        Me.lblMinimise = New System.Windows.Forms.Label()
        CType(Me.dgvRegistered, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerdbDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvRegistered
        '
        Me.dgvRegistered.AllowUserToAddRows = False
        Me.dgvRegistered.AllowUserToDeleteRows = False
        Me.dgvRegistered.AllowUserToResizeColumns = False
        Me.dgvRegistered.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.dgvRegistered.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRegistered.AutoGenerateColumns = False
        Me.dgvRegistered.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRegistered.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvRegistered.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvRegistered.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Aileron SemiBold", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(38, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRegistered.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRegistered.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRegistered.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerIDDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.SurnameDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.WageDataGridViewTextBoxColumn, Me.DateOfBirthDataGridViewTextBoxColumn, Me.PlayerNumberDataGridViewTextBoxColumn})
        Me.dgvRegistered.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dgvRegistered.DataSource = Me.PlayersBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Aileron SemiBold", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRegistered.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvRegistered.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvRegistered.Location = New System.Drawing.Point(16, 152)
        Me.dgvRegistered.MultiSelect = False
        Me.dgvRegistered.Name = "dgvRegistered"
        Me.dgvRegistered.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvRegistered.RowTemplate.ReadOnly = True
        Me.dgvRegistered.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRegistered.ShowEditingIcon = False
        Me.dgvRegistered.Size = New System.Drawing.Size(1040, 344)
        Me.dgvRegistered.TabIndex = 0
        '
        'PlayerIDDataGridViewTextBoxColumn
        '
        Me.PlayerIDDataGridViewTextBoxColumn.DataPropertyName = "player_ID"
        Me.PlayerIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.PlayerIDDataGridViewTextBoxColumn.Name = "PlayerIDDataGridViewTextBoxColumn"
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "firstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        '
        'SurnameDataGridViewTextBoxColumn
        '
        Me.SurnameDataGridViewTextBoxColumn.DataPropertyName = "surname"
        Me.SurnameDataGridViewTextBoxColumn.HeaderText = "Other Names"
        Me.SurnameDataGridViewTextBoxColumn.Name = "SurnameDataGridViewTextBoxColumn"
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        '
        'WageDataGridViewTextBoxColumn
        '
        Me.WageDataGridViewTextBoxColumn.DataPropertyName = "wage"
        Me.WageDataGridViewTextBoxColumn.HeaderText = "Wage"
        Me.WageDataGridViewTextBoxColumn.Name = "WageDataGridViewTextBoxColumn"
        '
        'DateOfBirthDataGridViewTextBoxColumn
        '
        Me.DateOfBirthDataGridViewTextBoxColumn.DataPropertyName = "dateOfBirth"
        Me.DateOfBirthDataGridViewTextBoxColumn.HeaderText = "Date Of Birth"
        Me.DateOfBirthDataGridViewTextBoxColumn.Name = "DateOfBirthDataGridViewTextBoxColumn"
        '
        'PlayerNumberDataGridViewTextBoxColumn
        '
        Me.PlayerNumberDataGridViewTextBoxColumn.DataPropertyName = "playerNumber"
        Me.PlayerNumberDataGridViewTextBoxColumn.HeaderText = "Player Number"
        Me.PlayerNumberDataGridViewTextBoxColumn.Name = "PlayerNumberDataGridViewTextBoxColumn"
        '
        'PlayersBindingSource
        '
        Me.PlayersBindingSource.DataMember = "players"
        Me.PlayersBindingSource.DataSource = Me.PlayerdbDataSet2
        '
        'PlayerdbDataSet2
        '
        Me.PlayerdbDataSet2.DataSetName = "playerdbDataSet2"
        Me.PlayerdbDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlayersTableAdapter
        '
        Me.PlayersTableAdapter.ClearBeforeFill = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.EVTAVEL_goes_to_elections
        Me.PictureBox2.Location = New System.Drawing.Point(888, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(136, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.playerms_logo
        Me.PictureBox1.Location = New System.Drawing.Point(16, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(256, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'btnRegisterPlayer
        '
        Me.btnRegisterPlayer.BackColor = System.Drawing.Color.Teal
        Me.btnRegisterPlayer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegisterPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegisterPlayer.Font = New System.Drawing.Font("Helvetica", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegisterPlayer.ForeColor = System.Drawing.Color.White
        Me.btnRegisterPlayer.Location = New System.Drawing.Point(16, 520)
        Me.btnRegisterPlayer.Name = "btnRegisterPlayer"
        Me.btnRegisterPlayer.Size = New System.Drawing.Size(136, 31)
        Me.btnRegisterPlayer.TabIndex = 11
        Me.btnRegisterPlayer.Text = "Register new player"
        Me.btnRegisterPlayer.UseVisualStyleBackColor = False
        '
        'btnUpdateInfo
        '
        Me.btnUpdateInfo.BackColor = System.Drawing.Color.DarkRed
        Me.btnUpdateInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateInfo.Font = New System.Drawing.Font("Helvetica", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateInfo.ForeColor = System.Drawing.Color.White
        Me.btnUpdateInfo.Location = New System.Drawing.Point(16, 568)
        Me.btnUpdateInfo.Name = "btnUpdateInfo"
        Me.btnUpdateInfo.Size = New System.Drawing.Size(136, 31)
        Me.btnUpdateInfo.TabIndex = 11
        Me.btnUpdateInfo.Text = "Update info"
        Me.btnUpdateInfo.UseVisualStyleBackColor = False
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me.btnRegisterPlayer
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 5
        Me.BunifuElipse3.TargetControl = Me.btnUpdateInfo
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClose.Font = New System.Drawing.Font("Aileron SemiBold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblClose.Location = New System.Drawing.Point(1040, 0)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(20, 23)
        Me.lblClose.TabIndex = 12
        Me.lblClose.Text = "x"
        '
        'lblMinimise
        '
        Me.lblMinimise.AutoSize = True
        Me.lblMinimise.BackColor = System.Drawing.Color.Transparent
        Me.lblMinimise.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMinimise.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimise.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMinimise.Location = New System.Drawing.Point(1008, -8)
        Me.lblMinimise.Name = "lblMinimise"
        Me.lblMinimise.Size = New System.Drawing.Size(22, 27)
        Me.lblMinimise.TabIndex = 13
        Me.lblMinimise.Text = "_"
        Me.lblMinimise.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RegisteredPlayersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bkg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1075, 610)
        Me.Controls.Add(Me.lblMinimise)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.btnUpdateInfo)
        Me.Controls.Add(Me.btnRegisterPlayer)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.dgvRegistered)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RegisteredPlayersForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RegisteredPlayersForm"
        Me.TopMost = True
        CType(Me.dgvRegistered, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerdbDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvRegistered As DataGridView
    Friend WithEvents PlayerdbDataSet2 As playerdbDataSet2
    Friend WithEvents PlayersBindingSource As BindingSource
    Friend WithEvents PlayersTableAdapter As playerdbDataSet2TableAdapters.playersTableAdapter
    Friend WithEvents PlayerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SurnameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WageDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateOfBirthDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PlayerNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnUpdateInfo As Button
    Friend WithEvents btnRegisterPlayer As Button
    Friend WithEvents BunifuElipse2 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents BunifuElipse3 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents lblClose As Label
    Friend WithEvents lblMinimise As Label
End Class
