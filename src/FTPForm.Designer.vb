Partial Class FTPForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FTPForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.SelectModify_Local = New System.Windows.Forms.Button()
        Me.SelectHtml_Local = New System.Windows.Forms.Button()
        Me.SelectImages_Local = New System.Windows.Forms.Button()
        Me.SelectAll_Local = New System.Windows.Forms.Button()
        Me.btnCustomCmd = New System.Windows.Forms.Button()
        Me.btnSyncUpload = New System.Windows.Forms.Button()
        Me.btnUploadUnique = New System.Windows.Forms.Button()
        Me.btnSync = New System.Windows.Forms.Button()
        Me.cmboDrive = New System.Windows.Forms.ComboBox()
        Me.listLocal = New System.Windows.Forms.ListView()
        Me.columnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.columnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.columnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ListImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.btnLocalRefresh = New System.Windows.Forms.Button()
        Me.btnLocalRename = New System.Windows.Forms.Button()
        Me.btnLocalNewFolder = New System.Windows.Forms.Button()
        Me.btnLocalDelete = New System.Windows.Forms.Button()
        Me.chkExpressUpload = New System.Windows.Forms.CheckBox()
        Me.btnRestoreImages = New System.Windows.Forms.Button()
        Me.btnRestoreData = New System.Windows.Forms.Button()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.SelectOldFiles_Remote = New System.Windows.Forms.Button()
        Me.SelectHtml_Remote = New System.Windows.Forms.Button()
        Me.SelectImages_Remote = New System.Windows.Forms.Button()
        Me.SelectAll_Remote = New System.Windows.Forms.Button()
        Me.btnDownloadSync = New System.Windows.Forms.Button()
        Me.btnDeleteWildcard = New System.Windows.Forms.Button()
        Me.btnFileDate = New System.Windows.Forms.Button()
        Me.btnDirSize = New System.Windows.Forms.Button()
        Me.btnFileSize = New System.Windows.Forms.Button()
        Me.btnRemoteRefresh = New System.Windows.Forms.Button()
        Me.btnRemoteRename = New System.Windows.Forms.Button()
        Me.btnRemoteNewFolder = New System.Windows.Forms.Button()
        Me.btnRemoteDelete = New System.Windows.Forms.Button()
        Me.cmboRemotePath = New System.Windows.Forms.ComboBox()
        Me.listRemote = New System.Windows.Forms.ListView()
        Me.FileName = New System.Windows.Forms.ColumnHeader()
        Me.FileSize = New System.Windows.Forms.ColumnHeader()
        Me.Modified = New System.Windows.Forms.ColumnHeader()
        Me.label8 = New System.Windows.Forms.Label()
        Me.txtFileLog = New System.Windows.Forms.TextBox()
        Me.GeneralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.groupOptions = New System.Windows.Forms.GroupBox()
        Me.chkOverWrite = New System.Windows.Forms.CheckBox()
        Me.chkReadOnly = New System.Windows.Forms.CheckBox()
        Me.cmboGMT = New System.Windows.Forms.ComboBox()
        Me.txtReadWriteTimeout = New System.Windows.Forms.TextBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtTimeout = New System.Windows.Forms.TextBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.chkSSL = New System.Windows.Forms.CheckBox()
        Me.chkBinary = New System.Windows.Forms.CheckBox()
        Me.chkPassive = New System.Windows.Forms.CheckBox()
        Me.groupLogin = New System.Windows.Forms.GroupBox()
        Me.txtProxyPass = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.txtProxyHost = New System.Windows.Forms.TextBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.txtProxyUser = New System.Windows.Forms.TextBox()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.txtLogin = New System.Windows.Forms.TextBox()
        Me.groupDirOptions = New System.Windows.Forms.GroupBox()
        Me.txtFilter2 = New System.Windows.Forms.TextBox()
        Me.optSize = New System.Windows.Forms.RadioButton()
        Me.optDate = New System.Windows.Forms.RadioButton()
        Me.optRegex = New System.Windows.Forms.RadioButton()
        Me.txtFilter = New System.Windows.Forms.TextBox()
        Me.optPattern = New System.Windows.Forms.RadioButton()
        Me.optNormal = New System.Windows.Forms.RadioButton()
        Me.label9 = New System.Windows.Forms.Label()
        Me.ConnectImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.GeneralBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GeneralBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ProgressTransfer = New System.Windows.Forms.ProgressBar()
        Me.GeneralTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.status = New System.Windows.Forms.StatusStrip()
        Me.StripStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupOptions.SuspendLayout()
        Me.groupLogin.SuspendLayout()
        Me.groupDirOptions.SuspendLayout()
        CType(Me.GeneralBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralBindingNavigator.SuspendLayout()
        Me.status.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.groupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkExpressUpload)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnRestoreImages)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnRestoreData)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnDownload)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnUpload)
        Me.SplitContainer1.Panel2.Controls.Add(Me.groupBox2)
        '
        'groupBox1
        '
        resources.ApplyResources(Me.groupBox1, "groupBox1")
        Me.groupBox1.Controls.Add(Me.SelectModify_Local)
        Me.groupBox1.Controls.Add(Me.SelectHtml_Local)
        Me.groupBox1.Controls.Add(Me.SelectImages_Local)
        Me.groupBox1.Controls.Add(Me.SelectAll_Local)
        Me.groupBox1.Controls.Add(Me.btnCustomCmd)
        Me.groupBox1.Controls.Add(Me.btnSyncUpload)
        Me.groupBox1.Controls.Add(Me.btnUploadUnique)
        Me.groupBox1.Controls.Add(Me.btnSync)
        Me.groupBox1.Controls.Add(Me.cmboDrive)
        Me.groupBox1.Controls.Add(Me.listLocal)
        Me.groupBox1.Controls.Add(Me.btnLocalRefresh)
        Me.groupBox1.Controls.Add(Me.btnLocalRename)
        Me.groupBox1.Controls.Add(Me.btnLocalNewFolder)
        Me.groupBox1.Controls.Add(Me.btnLocalDelete)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.TabStop = False
        '
        'SelectModify_Local
        '
        resources.ApplyResources(Me.SelectModify_Local, "SelectModify_Local")
        Me.SelectModify_Local.Name = "SelectModify_Local"
        Me.SelectModify_Local.UseVisualStyleBackColor = True
        '
        'SelectHtml_Local
        '
        resources.ApplyResources(Me.SelectHtml_Local, "SelectHtml_Local")
        Me.SelectHtml_Local.Name = "SelectHtml_Local"
        Me.SelectHtml_Local.UseVisualStyleBackColor = True
        '
        'SelectImages_Local
        '
        resources.ApplyResources(Me.SelectImages_Local, "SelectImages_Local")
        Me.SelectImages_Local.Name = "SelectImages_Local"
        Me.SelectImages_Local.UseVisualStyleBackColor = True
        '
        'SelectAll_Local
        '
        resources.ApplyResources(Me.SelectAll_Local, "SelectAll_Local")
        Me.SelectAll_Local.Name = "SelectAll_Local"
        Me.SelectAll_Local.UseVisualStyleBackColor = True
        '
        'btnCustomCmd
        '
        resources.ApplyResources(Me.btnCustomCmd, "btnCustomCmd")
        Me.btnCustomCmd.Name = "btnCustomCmd"
        Me.btnCustomCmd.UseVisualStyleBackColor = True
        '
        'btnSyncUpload
        '
        resources.ApplyResources(Me.btnSyncUpload, "btnSyncUpload")
        Me.btnSyncUpload.Name = "btnSyncUpload"
        Me.btnSyncUpload.UseVisualStyleBackColor = True
        '
        'btnUploadUnique
        '
        resources.ApplyResources(Me.btnUploadUnique, "btnUploadUnique")
        Me.btnUploadUnique.Name = "btnUploadUnique"
        Me.btnUploadUnique.UseVisualStyleBackColor = True
        '
        'btnSync
        '
        resources.ApplyResources(Me.btnSync, "btnSync")
        Me.btnSync.Name = "btnSync"
        Me.btnSync.UseVisualStyleBackColor = True
        '
        'cmboDrive
        '
        resources.ApplyResources(Me.cmboDrive, "cmboDrive")
        Me.cmboDrive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboDrive.FormattingEnabled = True
        Me.cmboDrive.Name = "cmboDrive"
        '
        'listLocal
        '
        resources.ApplyResources(Me.listLocal, "listLocal")
        Me.listLocal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader1, Me.columnHeader2, Me.columnHeader3})
        Me.listLocal.Name = "listLocal"
        Me.listLocal.ShowGroups = False
        Me.listLocal.SmallImageList = Me.ListImageList
        Me.listLocal.UseCompatibleStateImageBehavior = False
        Me.listLocal.View = System.Windows.Forms.View.Details
        '
        'columnHeader1
        '
        resources.ApplyResources(Me.columnHeader1, "columnHeader1")
        '
        'columnHeader2
        '
        resources.ApplyResources(Me.columnHeader2, "columnHeader2")
        '
        'columnHeader3
        '
        resources.ApplyResources(Me.columnHeader3, "columnHeader3")
        '
        'ListImageList
        '
        Me.ListImageList.ImageStream = CType(resources.GetObject("ListImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ListImageList.Images.SetKeyName(0, "folder")
        Me.ListImageList.Images.SetKeyName(1, "up")
        '
        'btnLocalRefresh
        '
        resources.ApplyResources(Me.btnLocalRefresh, "btnLocalRefresh")
        Me.btnLocalRefresh.Name = "btnLocalRefresh"
        Me.btnLocalRefresh.UseVisualStyleBackColor = True
        '
        'btnLocalRename
        '
        resources.ApplyResources(Me.btnLocalRename, "btnLocalRename")
        Me.btnLocalRename.Name = "btnLocalRename"
        Me.btnLocalRename.UseVisualStyleBackColor = True
        '
        'btnLocalNewFolder
        '
        resources.ApplyResources(Me.btnLocalNewFolder, "btnLocalNewFolder")
        Me.btnLocalNewFolder.Name = "btnLocalNewFolder"
        Me.btnLocalNewFolder.UseVisualStyleBackColor = True
        '
        'btnLocalDelete
        '
        resources.ApplyResources(Me.btnLocalDelete, "btnLocalDelete")
        Me.btnLocalDelete.Name = "btnLocalDelete"
        Me.btnLocalDelete.UseVisualStyleBackColor = True
        '
        'chkExpressUpload
        '
        resources.ApplyResources(Me.chkExpressUpload, "chkExpressUpload")
        Me.chkExpressUpload.Name = "chkExpressUpload"
        Me.chkExpressUpload.UseVisualStyleBackColor = True
        '
        'btnRestoreImages
        '
        resources.ApplyResources(Me.btnRestoreImages, "btnRestoreImages")
        Me.btnRestoreImages.Name = "btnRestoreImages"
        Me.btnRestoreImages.UseVisualStyleBackColor = True
        '
        'btnRestoreData
        '
        resources.ApplyResources(Me.btnRestoreData, "btnRestoreData")
        Me.btnRestoreData.Name = "btnRestoreData"
        Me.btnRestoreData.UseVisualStyleBackColor = True
        '
        'btnDownload
        '
        resources.ApplyResources(Me.btnDownload, "btnDownload")
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'btnUpload
        '
        resources.ApplyResources(Me.btnUpload, "btnUpload")
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        resources.ApplyResources(Me.groupBox2, "groupBox2")
        Me.groupBox2.Controls.Add(Me.SelectOldFiles_Remote)
        Me.groupBox2.Controls.Add(Me.SelectHtml_Remote)
        Me.groupBox2.Controls.Add(Me.SelectImages_Remote)
        Me.groupBox2.Controls.Add(Me.SelectAll_Remote)
        Me.groupBox2.Controls.Add(Me.btnDownloadSync)
        Me.groupBox2.Controls.Add(Me.btnDeleteWildcard)
        Me.groupBox2.Controls.Add(Me.btnFileDate)
        Me.groupBox2.Controls.Add(Me.btnDirSize)
        Me.groupBox2.Controls.Add(Me.btnFileSize)
        Me.groupBox2.Controls.Add(Me.btnRemoteRefresh)
        Me.groupBox2.Controls.Add(Me.btnRemoteRename)
        Me.groupBox2.Controls.Add(Me.btnRemoteNewFolder)
        Me.groupBox2.Controls.Add(Me.btnRemoteDelete)
        Me.groupBox2.Controls.Add(Me.cmboRemotePath)
        Me.groupBox2.Controls.Add(Me.listRemote)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.TabStop = False
        '
        'SelectOldFiles_Remote
        '
        resources.ApplyResources(Me.SelectOldFiles_Remote, "SelectOldFiles_Remote")
        Me.SelectOldFiles_Remote.Name = "SelectOldFiles_Remote"
        Me.SelectOldFiles_Remote.UseVisualStyleBackColor = True
        '
        'SelectHtml_Remote
        '
        resources.ApplyResources(Me.SelectHtml_Remote, "SelectHtml_Remote")
        Me.SelectHtml_Remote.Name = "SelectHtml_Remote"
        Me.SelectHtml_Remote.UseVisualStyleBackColor = True
        '
        'SelectImages_Remote
        '
        resources.ApplyResources(Me.SelectImages_Remote, "SelectImages_Remote")
        Me.SelectImages_Remote.Name = "SelectImages_Remote"
        Me.SelectImages_Remote.UseVisualStyleBackColor = True
        '
        'SelectAll_Remote
        '
        resources.ApplyResources(Me.SelectAll_Remote, "SelectAll_Remote")
        Me.SelectAll_Remote.Name = "SelectAll_Remote"
        Me.SelectAll_Remote.UseVisualStyleBackColor = True
        '
        'btnDownloadSync
        '
        resources.ApplyResources(Me.btnDownloadSync, "btnDownloadSync")
        Me.btnDownloadSync.Name = "btnDownloadSync"
        Me.btnDownloadSync.UseVisualStyleBackColor = True
        '
        'btnDeleteWildcard
        '
        resources.ApplyResources(Me.btnDeleteWildcard, "btnDeleteWildcard")
        Me.btnDeleteWildcard.Name = "btnDeleteWildcard"
        Me.btnDeleteWildcard.UseVisualStyleBackColor = True
        '
        'btnFileDate
        '
        resources.ApplyResources(Me.btnFileDate, "btnFileDate")
        Me.btnFileDate.Name = "btnFileDate"
        Me.btnFileDate.UseVisualStyleBackColor = True
        '
        'btnDirSize
        '
        resources.ApplyResources(Me.btnDirSize, "btnDirSize")
        Me.btnDirSize.Name = "btnDirSize"
        Me.btnDirSize.UseVisualStyleBackColor = True
        '
        'btnFileSize
        '
        resources.ApplyResources(Me.btnFileSize, "btnFileSize")
        Me.btnFileSize.Name = "btnFileSize"
        Me.btnFileSize.UseVisualStyleBackColor = True
        '
        'btnRemoteRefresh
        '
        resources.ApplyResources(Me.btnRemoteRefresh, "btnRemoteRefresh")
        Me.btnRemoteRefresh.Name = "btnRemoteRefresh"
        Me.btnRemoteRefresh.UseVisualStyleBackColor = True
        '
        'btnRemoteRename
        '
        resources.ApplyResources(Me.btnRemoteRename, "btnRemoteRename")
        Me.btnRemoteRename.Name = "btnRemoteRename"
        Me.btnRemoteRename.UseVisualStyleBackColor = True
        '
        'btnRemoteNewFolder
        '
        resources.ApplyResources(Me.btnRemoteNewFolder, "btnRemoteNewFolder")
        Me.btnRemoteNewFolder.Name = "btnRemoteNewFolder"
        Me.btnRemoteNewFolder.UseVisualStyleBackColor = True
        '
        'btnRemoteDelete
        '
        resources.ApplyResources(Me.btnRemoteDelete, "btnRemoteDelete")
        Me.btnRemoteDelete.Name = "btnRemoteDelete"
        Me.btnRemoteDelete.UseVisualStyleBackColor = True
        '
        'cmboRemotePath
        '
        resources.ApplyResources(Me.cmboRemotePath, "cmboRemotePath")
        Me.cmboRemotePath.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboRemotePath.FormattingEnabled = True
        Me.cmboRemotePath.Name = "cmboRemotePath"
        '
        'listRemote
        '
        resources.ApplyResources(Me.listRemote, "listRemote")
        Me.listRemote.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FileName, Me.FileSize, Me.Modified})
        Me.listRemote.Name = "listRemote"
        Me.listRemote.ShowGroups = False
        Me.listRemote.SmallImageList = Me.ListImageList
        Me.listRemote.UseCompatibleStateImageBehavior = False
        Me.listRemote.View = System.Windows.Forms.View.Details
        '
        'FileName
        '
        resources.ApplyResources(Me.FileName, "FileName")
        '
        'FileSize
        '
        resources.ApplyResources(Me.FileSize, "FileSize")
        '
        'Modified
        '
        resources.ApplyResources(Me.Modified, "Modified")
        '
        'label8
        '
        resources.ApplyResources(Me.label8, "label8")
        Me.label8.Name = "label8"
        '
        'txtFileLog
        '
        resources.ApplyResources(Me.txtFileLog, "txtFileLog")
        Me.txtFileLog.Name = "txtFileLog"
        '
        'GeneralBindingSource
        '
        Me.GeneralBindingSource.DataMember = "General"
        Me.GeneralBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'groupOptions
        '
        resources.ApplyResources(Me.groupOptions, "groupOptions")
        Me.groupOptions.Controls.Add(Me.chkOverWrite)
        Me.groupOptions.Controls.Add(Me.chkReadOnly)
        Me.groupOptions.Controls.Add(Me.label8)
        Me.groupOptions.Controls.Add(Me.cmboGMT)
        Me.groupOptions.Controls.Add(Me.txtFileLog)
        Me.groupOptions.Controls.Add(Me.txtReadWriteTimeout)
        Me.groupOptions.Controls.Add(Me.label7)
        Me.groupOptions.Controls.Add(Me.label3)
        Me.groupOptions.Controls.Add(Me.txtPort)
        Me.groupOptions.Controls.Add(Me.txtTimeout)
        Me.groupOptions.Controls.Add(Me.label6)
        Me.groupOptions.Controls.Add(Me.label5)
        Me.groupOptions.Controls.Add(Me.chkSSL)
        Me.groupOptions.Controls.Add(Me.chkBinary)
        Me.groupOptions.Controls.Add(Me.chkPassive)
        Me.groupOptions.Name = "groupOptions"
        Me.groupOptions.TabStop = False
        '
        'chkOverWrite
        '
        resources.ApplyResources(Me.chkOverWrite, "chkOverWrite")
        Me.chkOverWrite.Checked = True
        Me.chkOverWrite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOverWrite.Name = "chkOverWrite"
        Me.chkOverWrite.UseVisualStyleBackColor = True
        '
        'chkReadOnly
        '
        resources.ApplyResources(Me.chkReadOnly, "chkReadOnly")
        Me.chkReadOnly.Checked = True
        Me.chkReadOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReadOnly.Name = "chkReadOnly"
        Me.chkReadOnly.UseVisualStyleBackColor = True
        '
        'cmboGMT
        '
        Me.cmboGMT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboGMT.FormattingEnabled = True
        resources.ApplyResources(Me.cmboGMT, "cmboGMT")
        Me.cmboGMT.Name = "cmboGMT"
        '
        'txtReadWriteTimeout
        '
        resources.ApplyResources(Me.txtReadWriteTimeout, "txtReadWriteTimeout")
        Me.txtReadWriteTimeout.Name = "txtReadWriteTimeout"
        '
        'label7
        '
        resources.ApplyResources(Me.label7, "label7")
        Me.label7.Name = "label7"
        '
        'label3
        '
        resources.ApplyResources(Me.label3, "label3")
        Me.label3.Name = "label3"
        '
        'txtPort
        '
        resources.ApplyResources(Me.txtPort, "txtPort")
        Me.txtPort.Name = "txtPort"
        '
        'txtTimeout
        '
        resources.ApplyResources(Me.txtTimeout, "txtTimeout")
        Me.txtTimeout.Name = "txtTimeout"
        '
        'label6
        '
        resources.ApplyResources(Me.label6, "label6")
        Me.label6.Name = "label6"
        '
        'label5
        '
        resources.ApplyResources(Me.label5, "label5")
        Me.label5.Name = "label5"
        '
        'chkSSL
        '
        resources.ApplyResources(Me.chkSSL, "chkSSL")
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.UseVisualStyleBackColor = True
        '
        'chkBinary
        '
        resources.ApplyResources(Me.chkBinary, "chkBinary")
        Me.chkBinary.Checked = True
        Me.chkBinary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBinary.Name = "chkBinary"
        Me.chkBinary.UseVisualStyleBackColor = True
        '
        'chkPassive
        '
        resources.ApplyResources(Me.chkPassive, "chkPassive")
        Me.chkPassive.Checked = True
        Me.chkPassive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPassive.Name = "chkPassive"
        Me.chkPassive.UseVisualStyleBackColor = True
        '
        'groupLogin
        '
        resources.ApplyResources(Me.groupLogin, "groupLogin")
        Me.groupLogin.Controls.Add(Me.txtProxyPass)
        Me.groupLogin.Controls.Add(Me.label11)
        Me.groupLogin.Controls.Add(Me.txtProxyHost)
        Me.groupLogin.Controls.Add(Me.label12)
        Me.groupLogin.Controls.Add(Me.label13)
        Me.groupLogin.Controls.Add(Me.txtProxyUser)
        Me.groupLogin.Controls.Add(Me.txtPass)
        Me.groupLogin.Controls.Add(Me.label4)
        Me.groupLogin.Controls.Add(Me.txtHost)
        Me.groupLogin.Controls.Add(Me.label2)
        Me.groupLogin.Controls.Add(Me.label1)
        Me.groupLogin.Controls.Add(Me.txtLogin)
        Me.groupLogin.Name = "groupLogin"
        Me.groupLogin.TabStop = False
        '
        'txtProxyPass
        '
        resources.ApplyResources(Me.txtProxyPass, "txtProxyPass")
        Me.txtProxyPass.Name = "txtProxyPass"
        '
        'label11
        '
        resources.ApplyResources(Me.label11, "label11")
        Me.label11.Name = "label11"
        '
        'txtProxyHost
        '
        resources.ApplyResources(Me.txtProxyHost, "txtProxyHost")
        Me.txtProxyHost.Name = "txtProxyHost"
        '
        'label12
        '
        resources.ApplyResources(Me.label12, "label12")
        Me.label12.Name = "label12"
        '
        'label13
        '
        resources.ApplyResources(Me.label13, "label13")
        Me.label13.Name = "label13"
        '
        'txtProxyUser
        '
        resources.ApplyResources(Me.txtProxyUser, "txtProxyUser")
        Me.txtProxyUser.Name = "txtProxyUser"
        '
        'txtPass
        '
        resources.ApplyResources(Me.txtPass, "txtPass")
        Me.txtPass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Password", True))
        Me.txtPass.Name = "txtPass"
        '
        'label4
        '
        resources.ApplyResources(Me.label4, "label4")
        Me.label4.Name = "label4"
        '
        'txtHost
        '
        resources.ApplyResources(Me.txtHost, "txtHost")
        Me.txtHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "SiteFTP", True))
        Me.txtHost.Name = "txtHost"
        '
        'label2
        '
        resources.ApplyResources(Me.label2, "label2")
        Me.label2.Name = "label2"
        '
        'label1
        '
        resources.ApplyResources(Me.label1, "label1")
        Me.label1.Name = "label1"
        '
        'txtLogin
        '
        resources.ApplyResources(Me.txtLogin, "txtLogin")
        Me.txtLogin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "UserFTP", True))
        Me.txtLogin.Name = "txtLogin"
        '
        'groupDirOptions
        '
        resources.ApplyResources(Me.groupDirOptions, "groupDirOptions")
        Me.groupDirOptions.Controls.Add(Me.txtFilter2)
        Me.groupDirOptions.Controls.Add(Me.optSize)
        Me.groupDirOptions.Controls.Add(Me.optDate)
        Me.groupDirOptions.Controls.Add(Me.optRegex)
        Me.groupDirOptions.Controls.Add(Me.txtFilter)
        Me.groupDirOptions.Controls.Add(Me.optPattern)
        Me.groupDirOptions.Controls.Add(Me.optNormal)
        Me.groupDirOptions.Controls.Add(Me.label9)
        Me.groupDirOptions.Name = "groupDirOptions"
        Me.groupDirOptions.TabStop = False
        '
        'txtFilter2
        '
        resources.ApplyResources(Me.txtFilter2, "txtFilter2")
        Me.txtFilter2.Name = "txtFilter2"
        '
        'optSize
        '
        resources.ApplyResources(Me.optSize, "optSize")
        Me.optSize.Name = "optSize"
        Me.optSize.TabStop = True
        Me.optSize.UseVisualStyleBackColor = True
        '
        'optDate
        '
        resources.ApplyResources(Me.optDate, "optDate")
        Me.optDate.Name = "optDate"
        Me.optDate.TabStop = True
        Me.optDate.UseVisualStyleBackColor = True
        '
        'optRegex
        '
        resources.ApplyResources(Me.optRegex, "optRegex")
        Me.optRegex.Name = "optRegex"
        Me.optRegex.TabStop = True
        Me.optRegex.UseVisualStyleBackColor = True
        '
        'txtFilter
        '
        resources.ApplyResources(Me.txtFilter, "txtFilter")
        Me.txtFilter.Name = "txtFilter"
        '
        'optPattern
        '
        resources.ApplyResources(Me.optPattern, "optPattern")
        Me.optPattern.Name = "optPattern"
        Me.optPattern.TabStop = True
        Me.optPattern.UseVisualStyleBackColor = True
        '
        'optNormal
        '
        resources.ApplyResources(Me.optNormal, "optNormal")
        Me.optNormal.Checked = True
        Me.optNormal.Name = "optNormal"
        Me.optNormal.TabStop = True
        Me.optNormal.UseVisualStyleBackColor = True
        '
        'label9
        '
        resources.ApplyResources(Me.label9, "label9")
        Me.label9.Name = "label9"
        '
        'ConnectImageList
        '
        Me.ConnectImageList.ImageStream = CType(resources.GetObject("ConnectImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ConnectImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ConnectImageList.Images.SetKeyName(0, "connect")
        Me.ConnectImageList.Images.SetKeyName(1, "disconnect")
        '
        'btnConnect
        '
        resources.ApplyResources(Me.btnConnect, "btnConnect")
        Me.btnConnect.ImageList = Me.ConnectImageList
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'GeneralBindingNavigator
        '
        Me.GeneralBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.GeneralBindingNavigator.BindingSource = Me.GeneralBindingSource
        Me.GeneralBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GeneralBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GeneralBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.GeneralBindingNavigatorSaveItem})
        resources.ApplyResources(Me.GeneralBindingNavigator, "GeneralBindingNavigator")
        Me.GeneralBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GeneralBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GeneralBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GeneralBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GeneralBindingNavigator.Name = "GeneralBindingNavigator"
        Me.GeneralBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'GeneralBindingNavigatorSaveItem
        '
        Me.GeneralBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.GeneralBindingNavigatorSaveItem, "GeneralBindingNavigatorSaveItem")
        Me.GeneralBindingNavigatorSaveItem.Name = "GeneralBindingNavigatorSaveItem"
        '
        'ProgressTransfer
        '
        resources.ApplyResources(Me.ProgressTransfer, "ProgressTransfer")
        ' Not bound to General's text column PathFTP (often ""): under Mono a value the bar cannot take
        ' as its Value stops every General field of the form from showing. The code sets the bar itself.
        Me.ProgressTransfer.Name = "ProgressTransfer"
        '
        'GeneralTableAdapter
        '
        Me.GeneralTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Nothing
        Me.TableAdapterManager.DiscountsTableAdapter = Nothing
        Me.TableAdapterManager.ExImagesTableAdapter = Nothing
        Me.TableAdapterManager.ExPagesTableAdapter = Nothing
        Me.TableAdapterManager.FormFieldsTableAdapter = Nothing
        Me.TableAdapterManager.GeneralTableAdapter = Me.GeneralTableAdapter
        Me.TableAdapterManager.ImagesTableAdapter = Nothing
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'status
        '
        Me.status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StripStatus})
        resources.ApplyResources(Me.status, "status")
        Me.status.Name = "status"
        '
        'StripStatus
        '
        Me.StripStatus.Name = "StripStatus"
        resources.ApplyResources(Me.StripStatus, "StripStatus")
        '
        'FTPForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.ProgressTransfer)
        Me.Controls.Add(Me.GeneralBindingNavigator)
        Me.Controls.Add(Me.groupLogin)
        Me.Controls.Add(Me.groupOptions)
        Me.Controls.Add(Me.groupDirOptions)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "FTPForm"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupOptions.ResumeLayout(False)
        Me.groupOptions.PerformLayout()
        Me.groupLogin.ResumeLayout(False)
        Me.groupLogin.PerformLayout()
        Me.groupDirOptions.ResumeLayout(False)
        Me.groupDirOptions.PerformLayout()
        CType(Me.GeneralBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralBindingNavigator.ResumeLayout(False)
        Me.GeneralBindingNavigator.PerformLayout()
        Me.status.ResumeLayout(False)
        Me.status.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
