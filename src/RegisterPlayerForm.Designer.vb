<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RegisterPlayerForm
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
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.BunifuElipse2 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.PlayersTableAdapter = New VeldaTor.playerdbDataSet2TableAdapters.playersTableAdapter()
        Me.lblPlayerID = New System.Windows.Forms.Label()
        Me.txtPlayerID = New System.Windows.Forms.TextBox()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.lblSurname = New System.Windows.Forms.Label()
        Me.txtSurname = New System.Windows.Forms.TextBox()
        Me.lblPosition = New System.Windows.Forms.Label()
        Me.txtPosition = New System.Windows.Forms.TextBox()
        Me.lblWage = New System.Windows.Forms.Label()
        Me.txtWage = New System.Windows.Forms.TextBox()
        Me.lblDateOfBirth = New System.Windows.Forms.Label()
        Me.dtpDateOfBirth = New System.Windows.Forms.DateTimePicker()
        Me.lblPlayerNumber = New System.Windows.Forms.Label()
        Me.txtPlayerNumber = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'lblPlayerID
        '
        Me.lblPlayerID.AutoSize = True
        Me.lblPlayerID.BackColor = System.Drawing.Color.Transparent
        Me.lblPlayerID.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayerID.Location = New System.Drawing.Point(16, 59)
        Me.lblPlayerID.Name = "lblPlayerID"
        Me.lblPlayerID.TabIndex = 0
        Me.lblPlayerID.Text = "ID"
        '
        'txtPlayerID
        '
        Me.txtPlayerID.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlayerID.Location = New System.Drawing.Point(160, 56)
        Me.txtPlayerID.Name = "txtPlayerID"
        Me.txtPlayerID.Size = New System.Drawing.Size(240, 25)
        Me.txtPlayerID.TabIndex = 1
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstName.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.Location = New System.Drawing.Point(16, 99)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.TabIndex = 2
        Me.lblFirstName.Text = "First Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstName.Location = New System.Drawing.Point(160, 96)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(240, 25)
        Me.txtFirstName.TabIndex = 3
        '
        'lblSurname
        '
        Me.lblSurname.AutoSize = True
        Me.lblSurname.BackColor = System.Drawing.Color.Transparent
        Me.lblSurname.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurname.Location = New System.Drawing.Point(16, 139)
        Me.lblSurname.Name = "lblSurname"
        Me.lblSurname.TabIndex = 4
        Me.lblSurname.Text = "Other Names"
        '
        'txtSurname
        '
        Me.txtSurname.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurname.Location = New System.Drawing.Point(160, 136)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Size = New System.Drawing.Size(240, 25)
        Me.txtSurname.TabIndex = 5
        '
        'lblPosition
        '
        Me.lblPosition.AutoSize = True
        Me.lblPosition.BackColor = System.Drawing.Color.Transparent
        Me.lblPosition.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosition.Location = New System.Drawing.Point(16, 179)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.TabIndex = 6
        Me.lblPosition.Text = "Position"
        '
        'txtPosition
        '
        Me.txtPosition.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosition.Location = New System.Drawing.Point(160, 176)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(240, 25)
        Me.txtPosition.TabIndex = 7
        '
        'lblWage
        '
        Me.lblWage.AutoSize = True
        Me.lblWage.BackColor = System.Drawing.Color.Transparent
        Me.lblWage.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWage.Location = New System.Drawing.Point(16, 219)
        Me.lblWage.Name = "lblWage"
        Me.lblWage.TabIndex = 8
        Me.lblWage.Text = "Wage"
        '
        'txtWage
        '
        Me.txtWage.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWage.Location = New System.Drawing.Point(160, 216)
        Me.txtWage.Name = "txtWage"
        Me.txtWage.Size = New System.Drawing.Size(240, 25)
        Me.txtWage.TabIndex = 9
        '
        'lblDateOfBirth
        '
        Me.lblDateOfBirth.AutoSize = True
        Me.lblDateOfBirth.BackColor = System.Drawing.Color.Transparent
        Me.lblDateOfBirth.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateOfBirth.Location = New System.Drawing.Point(16, 259)
        Me.lblDateOfBirth.Name = "lblDateOfBirth"
        Me.lblDateOfBirth.TabIndex = 10
        Me.lblDateOfBirth.Text = "Date Of Birth"
        '
        'dtpDateOfBirth
        '
        Me.dtpDateOfBirth.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateOfBirth.Location = New System.Drawing.Point(160, 256)
        Me.dtpDateOfBirth.Name = "dtpDateOfBirth"
        Me.dtpDateOfBirth.Size = New System.Drawing.Size(240, 25)
        Me.dtpDateOfBirth.TabIndex = 11
        '
        'lblPlayerNumber
        '
        Me.lblPlayerNumber.AutoSize = True
        Me.lblPlayerNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblPlayerNumber.Font = New System.Drawing.Font("Aileron SemiBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayerNumber.Location = New System.Drawing.Point(16, 299)
        Me.lblPlayerNumber.Name = "lblPlayerNumber"
        Me.lblPlayerNumber.TabIndex = 12
        Me.lblPlayerNumber.Text = "Player Number"
        '
        'txtPlayerNumber
        '
        Me.txtPlayerNumber.Font = New System.Drawing.Font("Aileron SemiBold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlayerNumber.Location = New System.Drawing.Point(160, 296)
        Me.txtPlayerNumber.Name = "txtPlayerNumber"
        Me.txtPlayerNumber.Size = New System.Drawing.Size(240, 25)
        Me.txtPlayerNumber.TabIndex = 13
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Teal
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Helvetica", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(160, 344)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(136, 31)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Register player"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me.btnSave
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClose.Font = New System.Drawing.Font("Aileron SemiBold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblClose.Location = New System.Drawing.Point(408, 0)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(20, 23)
        Me.lblClose.TabIndex = 15
        Me.lblClose.Text = "x"
        '
        'RegisterPlayerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.bkg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(430, 392)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblPlayerID)
        Me.Controls.Add(Me.txtPlayerID)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblSurname)
        Me.Controls.Add(Me.txtSurname)
        Me.Controls.Add(Me.lblPosition)
        Me.Controls.Add(Me.txtPosition)
        Me.Controls.Add(Me.lblWage)
        Me.Controls.Add(Me.txtWage)
        Me.Controls.Add(Me.lblDateOfBirth)
        Me.Controls.Add(Me.dtpDateOfBirth)
        Me.Controls.Add(Me.lblPlayerNumber)
        Me.Controls.Add(Me.txtPlayerNumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RegisterPlayerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register new player"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents BunifuElipse2 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents PlayersTableAdapter As playerdbDataSet2TableAdapters.playersTableAdapter
    Friend WithEvents lblPlayerID As Label
    Friend WithEvents txtPlayerID As TextBox
    Friend WithEvents lblFirstName As Label
    Friend WithEvents txtFirstName As TextBox
    Friend WithEvents lblSurname As Label
    Friend WithEvents txtSurname As TextBox
    Friend WithEvents lblPosition As Label
    Friend WithEvents txtPosition As TextBox
    Friend WithEvents lblWage As Label
    Friend WithEvents txtWage As TextBox
    Friend WithEvents lblDateOfBirth As Label
    Friend WithEvents dtpDateOfBirth As DateTimePicker
    Friend WithEvents lblPlayerNumber As Label
    Friend WithEvents txtPlayerNumber As TextBox
    Friend WithEvents btnSave As Button
    Friend WithEvents lblClose As Label
End Class
