<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tabFunctions = New System.Windows.Forms.TabControl()
        Me.tabPgUpload = New System.Windows.Forms.TabPage()
        Me.btnCreateXML = New System.Windows.Forms.Button()
        Me.lblUploadFilePath = New System.Windows.Forms.Label()
        Me.lblXML = New System.Windows.Forms.Label()
        Me.btnTestPost = New System.Windows.Forms.Button()
        Me.btnPostData = New System.Windows.Forms.Button()
        Me.btnFindFile = New System.Windows.Forms.Button()
        Me.txtUploadFilePath = New System.Windows.Forms.TextBox()
        Me.txtXML = New System.Windows.Forms.TextBox()
        Me.tabPgSettings = New System.Windows.Forms.TabPage()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnSetPath = New System.Windows.Forms.Button()
        Me.lblDefaultPath = New System.Windows.Forms.Label()
        Me.lblConnection = New System.Windows.Forms.Label()
        Me.lblSQL = New System.Windows.Forms.Label()
        Me.grpProductionReporterData = New System.Windows.Forms.GroupBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.tabPgAbout = New System.Windows.Forms.TabPage()
        Me.lblDisclaimer = New System.Windows.Forms.Label()
        Me.rtbDisclaimer = New System.Windows.Forms.RichTextBox()
        Me.picGalravioLogo = New System.Windows.Forms.PictureBox()
        Me.lblProgramVersion = New System.Windows.Forms.Label()
        Me.txtProgramVersion = New System.Windows.Forms.TextBox()
        Me.tipConnectionString = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbDataSource = New System.Windows.Forms.GroupBox()
        Me.rbSQLServer = New System.Windows.Forms.RadioButton()
        Me.rbExcel = New System.Windows.Forms.RadioButton()
        Me.txtMirolixPassword = New System.Windows.Forms.TextBox()
        Me.txtMirolixUserName = New System.Windows.Forms.TextBox()
        Me.txtDefaultFilePath = New System.Windows.Forms.TextBox()
        Me.txtSQL = New System.Windows.Forms.TextBox()
        Me.txtConnection = New System.Windows.Forms.TextBox()
        Me.tabFunctions.SuspendLayout()
        Me.tabPgUpload.SuspendLayout()
        Me.tabPgSettings.SuspendLayout()
        Me.grpProductionReporterData.SuspendLayout()
        Me.tabPgAbout.SuspendLayout()
        CType(Me.picGalravioLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDataSource.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabFunctions
        '
        Me.tabFunctions.Controls.Add(Me.tabPgUpload)
        Me.tabFunctions.Controls.Add(Me.tabPgSettings)
        Me.tabFunctions.Controls.Add(Me.tabPgAbout)
        Me.tabFunctions.Location = New System.Drawing.Point(12, 9)
        Me.tabFunctions.Name = "tabFunctions"
        Me.tabFunctions.SelectedIndex = 0
        Me.tabFunctions.Size = New System.Drawing.Size(725, 638)
        Me.tabFunctions.TabIndex = 5
        '
        'tabPgUpload
        '
        Me.tabPgUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.tabPgUpload.Controls.Add(Me.btnCreateXML)
        Me.tabPgUpload.Controls.Add(Me.lblUploadFilePath)
        Me.tabPgUpload.Controls.Add(Me.lblXML)
        Me.tabPgUpload.Controls.Add(Me.btnTestPost)
        Me.tabPgUpload.Controls.Add(Me.btnPostData)
        Me.tabPgUpload.Controls.Add(Me.btnFindFile)
        Me.tabPgUpload.Controls.Add(Me.txtUploadFilePath)
        Me.tabPgUpload.Controls.Add(Me.txtXML)
        Me.tabPgUpload.Location = New System.Drawing.Point(4, 22)
        Me.tabPgUpload.Name = "tabPgUpload"
        Me.tabPgUpload.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPgUpload.Size = New System.Drawing.Size(717, 612)
        Me.tabPgUpload.TabIndex = 0
        Me.tabPgUpload.Text = "Upload"
        '
        'btnCreateXML
        '
        Me.btnCreateXML.Location = New System.Drawing.Point(12, 561)
        Me.btnCreateXML.Name = "btnCreateXML"
        Me.btnCreateXML.Size = New System.Drawing.Size(116, 34)
        Me.btnCreateXML.TabIndex = 10
        Me.btnCreateXML.Text = "Create XML"
        Me.btnCreateXML.UseVisualStyleBackColor = True
        '
        'lblUploadFilePath
        '
        Me.lblUploadFilePath.AutoSize = True
        Me.lblUploadFilePath.Location = New System.Drawing.Point(6, 12)
        Me.lblUploadFilePath.Name = "lblUploadFilePath"
        Me.lblUploadFilePath.Size = New System.Drawing.Size(60, 13)
        Me.lblUploadFilePath.TabIndex = 9
        Me.lblUploadFilePath.Text = "Upload File"
        '
        'lblXML
        '
        Me.lblXML.AutoSize = True
        Me.lblXML.Location = New System.Drawing.Point(9, 61)
        Me.lblXML.Name = "lblXML"
        Me.lblXML.Size = New System.Drawing.Size(156, 13)
        Me.lblXML.TabIndex = 8
        Me.lblXML.Text = "XML to Upload / Upload Result"
        '
        'btnTestPost
        '
        Me.btnTestPost.Location = New System.Drawing.Point(434, 561)
        Me.btnTestPost.Name = "btnTestPost"
        Me.btnTestPost.Size = New System.Drawing.Size(116, 34)
        Me.btnTestPost.TabIndex = 7
        Me.btnTestPost.Text = "Test Post"
        Me.btnTestPost.UseVisualStyleBackColor = True
        '
        'btnPostData
        '
        Me.btnPostData.Location = New System.Drawing.Point(583, 561)
        Me.btnPostData.Name = "btnPostData"
        Me.btnPostData.Size = New System.Drawing.Size(116, 34)
        Me.btnPostData.TabIndex = 6
        Me.btnPostData.Text = "Post Data"
        Me.btnPostData.UseVisualStyleBackColor = True
        '
        'btnFindFile
        '
        Me.btnFindFile.Location = New System.Drawing.Point(583, 22)
        Me.btnFindFile.Name = "btnFindFile"
        Me.btnFindFile.Size = New System.Drawing.Size(117, 31)
        Me.btnFindFile.TabIndex = 5
        Me.btnFindFile.Text = "Find File"
        Me.btnFindFile.UseVisualStyleBackColor = True
        '
        'txtUploadFilePath
        '
        Me.txtUploadFilePath.Location = New System.Drawing.Point(12, 28)
        Me.txtUploadFilePath.Name = "txtUploadFilePath"
        Me.txtUploadFilePath.Size = New System.Drawing.Size(560, 20)
        Me.txtUploadFilePath.TabIndex = 4
        '
        'txtXML
        '
        Me.txtXML.Location = New System.Drawing.Point(12, 77)
        Me.txtXML.Multiline = True
        Me.txtXML.Name = "txtXML"
        Me.txtXML.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtXML.Size = New System.Drawing.Size(688, 466)
        Me.txtXML.TabIndex = 3
        '
        'tabPgSettings
        '
        Me.tabPgSettings.BackColor = System.Drawing.Color.Gainsboro
        Me.tabPgSettings.Controls.Add(Me.gbDataSource)
        Me.tabPgSettings.Controls.Add(Me.btnSave)
        Me.tabPgSettings.Controls.Add(Me.btnSetPath)
        Me.tabPgSettings.Controls.Add(Me.lblDefaultPath)
        Me.tabPgSettings.Controls.Add(Me.lblConnection)
        Me.tabPgSettings.Controls.Add(Me.lblSQL)
        Me.tabPgSettings.Controls.Add(Me.grpProductionReporterData)
        Me.tabPgSettings.Controls.Add(Me.txtDefaultFilePath)
        Me.tabPgSettings.Controls.Add(Me.txtSQL)
        Me.tabPgSettings.Controls.Add(Me.txtConnection)
        Me.tabPgSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabPgSettings.Name = "tabPgSettings"
        Me.tabPgSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPgSettings.Size = New System.Drawing.Size(717, 612)
        Me.tabPgSettings.TabIndex = 1
        Me.tabPgSettings.Text = "Settings"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(615, 568)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 29)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnSetPath
        '
        Me.btnSetPath.Location = New System.Drawing.Point(615, 517)
        Me.btnSetPath.Name = "btnSetPath"
        Me.btnSetPath.Size = New System.Drawing.Size(88, 30)
        Me.btnSetPath.TabIndex = 11
        Me.btnSetPath.Text = "Set Path"
        Me.btnSetPath.UseVisualStyleBackColor = True
        '
        'lblDefaultPath
        '
        Me.lblDefaultPath.AutoSize = True
        Me.lblDefaultPath.Location = New System.Drawing.Point(10, 559)
        Me.lblDefaultPath.Name = "lblDefaultPath"
        Me.lblDefaultPath.Size = New System.Drawing.Size(122, 13)
        Me.lblDefaultPath.TabIndex = 9
        Me.lblDefaultPath.Text = "Default Upload File Path"
        '
        'lblConnection
        '
        Me.lblConnection.AutoSize = True
        Me.lblConnection.Location = New System.Drawing.Point(10, 88)
        Me.lblConnection.Name = "lblConnection"
        Me.lblConnection.Size = New System.Drawing.Size(162, 13)
        Me.lblConnection.TabIndex = 8
        Me.lblConnection.Text = "Data Retrieval Connection String"
        '
        'lblSQL
        '
        Me.lblSQL.AutoSize = True
        Me.lblSQL.Location = New System.Drawing.Point(10, 177)
        Me.lblSQL.Name = "lblSQL"
        Me.lblSQL.Size = New System.Drawing.Size(150, 13)
        Me.lblSQL.TabIndex = 7
        Me.lblSQL.Text = "Data Retrieval SQL Statement"
        '
        'grpProductionReporterData
        '
        Me.grpProductionReporterData.Controls.Add(Me.lblPassword)
        Me.grpProductionReporterData.Controls.Add(Me.lblUserName)
        Me.grpProductionReporterData.Controls.Add(Me.txtMirolixPassword)
        Me.grpProductionReporterData.Controls.Add(Me.txtMirolixUserName)
        Me.grpProductionReporterData.Location = New System.Drawing.Point(13, 414)
        Me.grpProductionReporterData.Name = "grpProductionReporterData"
        Me.grpProductionReporterData.Size = New System.Drawing.Size(300, 119)
        Me.grpProductionReporterData.TabIndex = 6
        Me.grpProductionReporterData.TabStop = False
        Me.grpProductionReporterData.Text = "MIROLIX Production Reporter"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(17, 81)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(53, 13)
        Me.lblPassword.TabIndex = 9
        Me.lblPassword.Text = "Password"
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(17, 36)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(60, 13)
        Me.lblUserName.TabIndex = 8
        Me.lblUserName.Text = "User Name"
        '
        'tabPgAbout
        '
        Me.tabPgAbout.BackColor = System.Drawing.Color.Gainsboro
        Me.tabPgAbout.Controls.Add(Me.lblDisclaimer)
        Me.tabPgAbout.Controls.Add(Me.rtbDisclaimer)
        Me.tabPgAbout.Controls.Add(Me.picGalravioLogo)
        Me.tabPgAbout.Controls.Add(Me.lblProgramVersion)
        Me.tabPgAbout.Controls.Add(Me.txtProgramVersion)
        Me.tabPgAbout.Location = New System.Drawing.Point(4, 22)
        Me.tabPgAbout.Name = "tabPgAbout"
        Me.tabPgAbout.Size = New System.Drawing.Size(717, 612)
        Me.tabPgAbout.TabIndex = 2
        Me.tabPgAbout.Text = "About"
        '
        'lblDisclaimer
        '
        Me.lblDisclaimer.AutoSize = True
        Me.lblDisclaimer.Location = New System.Drawing.Point(22, 164)
        Me.lblDisclaimer.Name = "lblDisclaimer"
        Me.lblDisclaimer.Size = New System.Drawing.Size(135, 13)
        Me.lblDisclaimer.TabIndex = 4
        Me.lblDisclaimer.Text = "Disclaimer / Public License"
        '
        'rtbDisclaimer
        '
        Me.rtbDisclaimer.Location = New System.Drawing.Point(25, 180)
        Me.rtbDisclaimer.Name = "rtbDisclaimer"
        Me.rtbDisclaimer.Size = New System.Drawing.Size(662, 124)
        Me.rtbDisclaimer.TabIndex = 3
        Me.rtbDisclaimer.Text = resources.GetString("rtbDisclaimer.Text")
        '
        'picGalravioLogo
        '
        Me.picGalravioLogo.BackColor = System.Drawing.Color.Transparent
        Me.picGalravioLogo.Image = My.Resources.Resources.galraviologo
        Me.picGalravioLogo.InitialImage = Nothing
        Me.picGalravioLogo.Location = New System.Drawing.Point(390, 31)
        Me.picGalravioLogo.Name = "picGalravioLogo"
        Me.picGalravioLogo.Size = New System.Drawing.Size(297, 93)
        Me.picGalravioLogo.TabIndex = 2
        Me.picGalravioLogo.TabStop = False
        '
        'lblProgramVersion
        '
        Me.lblProgramVersion.AutoSize = True
        Me.lblProgramVersion.Location = New System.Drawing.Point(17, 34)
        Me.lblProgramVersion.Name = "lblProgramVersion"
        Me.lblProgramVersion.Size = New System.Drawing.Size(84, 13)
        Me.lblProgramVersion.TabIndex = 1
        Me.lblProgramVersion.Text = "Program Version"
        '
        'txtProgramVersion
        '
        Me.txtProgramVersion.Location = New System.Drawing.Point(107, 31)
        Me.txtProgramVersion.Name = "txtProgramVersion"
        Me.txtProgramVersion.ReadOnly = True
        Me.txtProgramVersion.Size = New System.Drawing.Size(257, 20)
        Me.txtProgramVersion.TabIndex = 0
        '
        'tipConnectionString
        '
        Me.tipConnectionString.Tag = "tip for connection"
        '
        'gbDataSource
        '
        Me.gbDataSource.Controls.Add(Me.rbExcel)
        Me.gbDataSource.Controls.Add(Me.rbSQLServer)
        Me.gbDataSource.Location = New System.Drawing.Point(13, 23)
        Me.gbDataSource.Name = "gbDataSource"
        Me.gbDataSource.Size = New System.Drawing.Size(300, 49)
        Me.gbDataSource.TabIndex = 13
        Me.gbDataSource.TabStop = False
        Me.gbDataSource.Text = "Data Source"
        '
        'rbSQLServer
        '
        Me.rbSQLServer.AutoSize = True
        Me.rbSQLServer.Checked = My.MySettings.Default.UseSQLSource
        Me.rbSQLServer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseSQLSource", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rbSQLServer.Location = New System.Drawing.Point(29, 19)
        Me.rbSQLServer.Name = "rbSQLServer"
        Me.rbSQLServer.Size = New System.Drawing.Size(80, 17)
        Me.rbSQLServer.TabIndex = 0
        Me.rbSQLServer.Text = "SQL Server"
        Me.rbSQLServer.UseVisualStyleBackColor = True
        '
        'rbExcel
        '
        Me.rbExcel.AutoSize = True
        Me.rbExcel.Location = New System.Drawing.Point(183, 19)
        Me.rbExcel.Name = "rbExcel"
        Me.rbExcel.Size = New System.Drawing.Size(51, 17)
        Me.rbExcel.TabIndex = 1
        Me.rbExcel.Text = "Excel"
        Me.rbExcel.UseVisualStyleBackColor = True
        '
        'txtMirolixPassword
        '
        Me.txtMirolixPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MIROLIXUserPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMirolixPassword.Location = New System.Drawing.Point(83, 81)
        Me.txtMirolixPassword.Name = "txtMirolixPassword"
        Me.txtMirolixPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMirolixPassword.Size = New System.Drawing.Size(195, 20)
        Me.txtMirolixPassword.TabIndex = 7
        Me.txtMirolixPassword.Text = My.MySettings.Default.MIROLIXUserPass
        '
        'txtMirolixUserName
        '
        Me.txtMirolixUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MIROLIXUsername", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMirolixUserName.Location = New System.Drawing.Point(83, 33)
        Me.txtMirolixUserName.Name = "txtMirolixUserName"
        Me.txtMirolixUserName.Size = New System.Drawing.Size(195, 20)
        Me.txtMirolixUserName.TabIndex = 6
        Me.txtMirolixUserName.Text = My.MySettings.Default.MIROLIXUsername
        '
        'txtDefaultFilePath
        '
        Me.txtDefaultFilePath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "XMLFilePathDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtDefaultFilePath.Location = New System.Drawing.Point(13, 575)
        Me.txtDefaultFilePath.Name = "txtDefaultFilePath"
        Me.txtDefaultFilePath.Size = New System.Drawing.Size(579, 20)
        Me.txtDefaultFilePath.TabIndex = 10
        Me.txtDefaultFilePath.Text = My.MySettings.Default.XMLFilePathDefault
        '
        'txtSQL
        '
        Me.txtSQL.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SelectionSQL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSQL.Location = New System.Drawing.Point(13, 193)
        Me.txtSQL.Multiline = True
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.Size = New System.Drawing.Size(688, 203)
        Me.txtSQL.TabIndex = 1
        Me.txtSQL.Text = My.MySettings.Default.SelectionSQL
        '
        'txtConnection
        '
        Me.txtConnection.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Connection", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtConnection.Location = New System.Drawing.Point(13, 104)
        Me.txtConnection.Multiline = True
        Me.txtConnection.Name = "txtConnection"
        Me.txtConnection.Size = New System.Drawing.Size(688, 60)
        Me.txtConnection.TabIndex = 0
        Me.txtConnection.Text = My.MySettings.Default.Connection
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 659)
        Me.Controls.Add(Me.tabFunctions)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "MIROLIX AR Upload"
        Me.tabFunctions.ResumeLayout(False)
        Me.tabPgUpload.ResumeLayout(False)
        Me.tabPgUpload.PerformLayout()
        Me.tabPgSettings.ResumeLayout(False)
        Me.tabPgSettings.PerformLayout()
        Me.grpProductionReporterData.ResumeLayout(False)
        Me.grpProductionReporterData.PerformLayout()
        Me.tabPgAbout.ResumeLayout(False)
        Me.tabPgAbout.PerformLayout()
        CType(Me.picGalravioLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDataSource.ResumeLayout(False)
        Me.gbDataSource.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabFunctions As TabControl
    Friend WithEvents tabPgUpload As TabPage
    Friend WithEvents btnTestPost As Button
    Friend WithEvents btnPostData As Button
    Friend WithEvents btnFindFile As Button
    Friend WithEvents txtUploadFilePath As TextBox
    Friend WithEvents txtXML As TextBox
    Friend WithEvents tabPgSettings As TabPage
    Friend WithEvents btnSetPath As Button
    Friend WithEvents txtDefaultFilePath As TextBox
    Friend WithEvents lblDefaultPath As Label
    Friend WithEvents lblConnection As Label
    Friend WithEvents lblSQL As Label
    Friend WithEvents grpProductionReporterData As GroupBox
    Friend WithEvents lblPassword As Label
    Friend WithEvents lblUserName As Label
    Friend WithEvents txtMirolixPassword As TextBox
    Friend WithEvents txtMirolixUserName As TextBox
    Friend WithEvents txtSQL As TextBox
    Friend WithEvents txtConnection As TextBox
    Friend WithEvents lblXML As Label
    Friend WithEvents btnCreateXML As Button
    Friend WithEvents lblUploadFilePath As Label
    Friend WithEvents btnSave As Button
    Friend WithEvents tabPgAbout As TabPage
    Friend WithEvents lblProgramVersion As Label
    Friend WithEvents txtProgramVersion As TextBox
    Friend WithEvents picGalravioLogo As PictureBox
    Friend WithEvents tipConnectionString As ToolTip
    Friend WithEvents rtbDisclaimer As RichTextBox
    Friend WithEvents lblDisclaimer As Label
    Friend WithEvents gbDataSource As GroupBox
    Friend WithEvents rbExcel As RadioButton
    Friend WithEvents rbSQLServer As RadioButton
End Class
