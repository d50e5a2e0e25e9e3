<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class siteManager
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.sitesGrid = New System.Windows.Forms.DataGridView()
        Me.nicknameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.siteIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.siteKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.removeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.accountGroup = New System.Windows.Forms.GroupBox()
        Me.unameLabel = New System.Windows.Forms.Label()
        Me.unameBox = New System.Windows.Forms.TextBox()
        Me.passLabel = New System.Windows.Forms.Label()
        Me.passBox = New System.Windows.Forms.TextBox()
        Me.getSitesBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.sitesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.accountGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'sitesGrid
        '
        Me.sitesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nicknameColumn, Me.siteIdColumn, Me.siteKeyColumn})
        Me.sitesGrid.Location = New System.Drawing.Point(12, 12)
        Me.sitesGrid.Name = "sitesGrid"
        Me.sitesGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.sitesGrid.Size = New System.Drawing.Size(460, 150)
        Me.sitesGrid.TabIndex = 0
        '
        'nicknameColumn
        '
        Me.nicknameColumn.HeaderText = "Nickname"
        Me.nicknameColumn.Name = "nicknameColumn"
        Me.nicknameColumn.Width = 140
        '
        'siteIdColumn
        '
        Me.siteIdColumn.HeaderText = "Site ID"
        Me.siteIdColumn.Name = "siteIdColumn"
        Me.siteIdColumn.Width = 120
        '
        'siteKeyColumn
        '
        Me.siteKeyColumn.HeaderText = "Site key"
        Me.siteKeyColumn.Name = "siteKeyColumn"
        Me.siteKeyColumn.Width = 150
        '
        'removeBtn
        '
        Me.removeBtn.Location = New System.Drawing.Point(397, 168)
        Me.removeBtn.Name = "removeBtn"
        Me.removeBtn.Size = New System.Drawing.Size(75, 25)
        Me.removeBtn.TabIndex = 1
        Me.removeBtn.Text = "Remove"
        '
        'accountGroup
        '
        Me.accountGroup.Controls.Add(Me.unameLabel)
        Me.accountGroup.Controls.Add(Me.unameBox)
        Me.accountGroup.Controls.Add(Me.passLabel)
        Me.accountGroup.Controls.Add(Me.passBox)
        Me.accountGroup.Controls.Add(Me.getSitesBtn)
        Me.accountGroup.Location = New System.Drawing.Point(12, 199)
        Me.accountGroup.Name = "accountGroup"
        Me.accountGroup.Size = New System.Drawing.Size(460, 58)
        Me.accountGroup.TabIndex = 2
        Me.accountGroup.TabStop = False
        Me.accountGroup.Text = "Account"
        '
        'unameLabel
        '
        Me.unameLabel.AutoSize = True
        Me.unameLabel.Location = New System.Drawing.Point(6, 25)
        Me.unameLabel.Name = "unameLabel"
        Me.unameLabel.Text = "User name"
        '
        'unameBox
        '
        Me.unameBox.Location = New System.Drawing.Point(72, 22)
        Me.unameBox.Name = "unameBox"
        Me.unameBox.Size = New System.Drawing.Size(110, 21)
        Me.unameBox.TabIndex = 0
        '
        'passLabel
        '
        Me.passLabel.AutoSize = True
        Me.passLabel.Location = New System.Drawing.Point(190, 25)
        Me.passLabel.Name = "passLabel"
        Me.passLabel.Text = "Password"
        '
        'passBox
        '
        Me.passBox.Location = New System.Drawing.Point(250, 22)
        Me.passBox.Name = "passBox"
        Me.passBox.Size = New System.Drawing.Size(110, 21)
        Me.passBox.TabIndex = 1
        Me.passBox.UseSystemPasswordChar = True
        '
        'getSitesBtn
        '
        Me.getSitesBtn.Location = New System.Drawing.Point(370, 20)
        Me.getSitesBtn.Name = "getSitesBtn"
        Me.getSitesBtn.Size = New System.Drawing.Size(80, 25)
        Me.getSitesBtn.TabIndex = 2
        Me.getSitesBtn.Text = "Get sites"
        '
        'saveBtn
        '
        Me.saveBtn.Location = New System.Drawing.Point(397, 265)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(75, 25)
        Me.saveBtn.TabIndex = 3
        Me.saveBtn.Text = "Save"
        '
        'siteManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 300)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.accountGroup)
        Me.Controls.Add(Me.removeBtn)
        Me.Controls.Add(Me.sitesGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "siteManager"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Site manager"
        CType(Me.sitesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.accountGroup.ResumeLayout(False)
        Me.accountGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sitesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents nicknameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents siteIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents siteKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents removeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents accountGroup As System.Windows.Forms.GroupBox
    Friend WithEvents unameLabel As System.Windows.Forms.Label
    Friend WithEvents unameBox As System.Windows.Forms.TextBox
    Friend WithEvents passLabel As System.Windows.Forms.Label
    Friend WithEvents passBox As System.Windows.Forms.TextBox
    Friend WithEvents getSitesBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveBtn As DevExpress.XtraEditors.SimpleButton
End Class
