<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits C1.Win.C1Ribbon.C1RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.rbnMain = New C1.Win.C1Ribbon.C1Ribbon()
        Me.ramMain = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.rbnNew = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnClose = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnEdit = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnSave = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnCancel = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator20 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbnCut = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnCopy = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnPaste = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator21 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbnPrint = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnDelete = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnNotes = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator22 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbnDocs = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator29 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnWindows = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rbnCloseWindows = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnCloseAll = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnAudit = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbnCalc = New C1.Win.C1Ribbon.RibbonButton()
        Me.lHistory = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmBlank1 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.Space1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory1 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank2 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel3 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory2 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank3 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel4 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory3 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank4 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel5 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory4 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank5 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel6 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory5 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank6 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel7 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory6 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank7 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.lBlank1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory7 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank8 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel2 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory8 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank9 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel8 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory9 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.itmBlank10 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonLabel9 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.itmHistory10 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.RibbonBottomToolBar1 = New C1.Win.C1Ribbon.RibbonBottomToolBar()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RBTabHome = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpMiscellaneous = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonSeparator10 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnDocManager = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnCustomTabsDesigner = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpReporting = New C1.Win.C1Ribbon.RibbonGroup()
        Me.grpMainMenu = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnEnquiry = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator13 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAction = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpFinanceGroup = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rcbFinanceGroup = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.rcbViewAllGroups = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.rbTabUnderwritingClaims = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpUnderwriting = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnUnderwritingTools = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpClaims = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnClaimsReporting = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpMainMenu1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnEnquiry1 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator131 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAction1 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpFinanceGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rcbFinanceGroup1 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.rcbViewAllGroups1 = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.rbTabAccounts = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpLedgers = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonSeparator11 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnGeneralLedger = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator12 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnLedgerReporting = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnCashAgedAnalysis = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnItemAgedAnalysis = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnLedgersOutstanding = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnLedgerReports = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnManReconcil = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnMiscReports = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpMainMenu2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnEnquiry2 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator132 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAction2 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpFinanceGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rcbFinanceGroup2 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.rcbViewAllGroups2 = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.rbTabReinsurance = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpReinsurance = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonSeparator14 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnProcessing = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpReinsuranceReports = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnLossesOccurring = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnReinsuranceReports = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpMainMenu3 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnEnquiry3 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator133 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAction3 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpFinanceGroup3 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rcbFinanceGroup3 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.rcbViewAllGroups3 = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.rbTabTransactions = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpTransactions = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonSeparator3 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.RibbonSeparator4 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnTransactionReporting = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator1 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnMessages = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnLMCS = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnILU = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnILUReports = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnLIRMA = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rmnLIRMAReports = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpMainMenu4 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnEnquiry4 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator134 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAction4 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpFinanceGroup4 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rcbFinanceGroup4 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.rcbViewAllGroups4 = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.rbTabTableFiles = New C1.Win.C1Ribbon.RibbonTab()
        Me.grpTableFiles = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnUnderwriting = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator5 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnClaims = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator6 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnUser = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator7 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnMiscellaneous = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator8 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnReinsurance = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator9 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAccounting = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpSysAdmin = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnSysAdmin = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpMainMenu5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rmnEnquiry5 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.RibbonSeparator135 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rmnAction5 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.grpFinanceGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rcbFinanceGroup5 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.rcbViewAllGroups5 = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.RibbonTopToolBar1 = New C1.Win.C1Ribbon.RibbonTopToolBar()
        CType(Me.rbnMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rbnMain
        '
        Me.rbnMain.ApplicationMenuHolder = Me.ramMain
        Me.rbnMain.AutoSizeElement = C1.Framework.AutoSizeElement.Width
        Me.rbnMain.BottomToolBarHolder = Me.RibbonBottomToolBar1
        Me.rbnMain.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.rbnMain.Location = New System.Drawing.Point(0, 0)
        Me.rbnMain.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.rbnMain.Name = "rbnMain"
        Me.rbnMain.QatHolder = Me.RibbonQat1
        Me.rbnMain.Size = New System.Drawing.Size(736, 180)
        Me.rbnMain.Tabs.Add(Me.RBTabHome)
        Me.rbnMain.Tabs.Add(Me.rbTabUnderwritingClaims)
        Me.rbnMain.Tabs.Add(Me.rbTabAccounts)
        Me.rbnMain.Tabs.Add(Me.rbTabReinsurance)
        Me.rbnMain.Tabs.Add(Me.rbTabTransactions)
        Me.rbnMain.Tabs.Add(Me.rbTabTableFiles)
        Me.rbnMain.TopToolBarHolder = Me.RibbonTopToolBar1
        '
        'ramMain
        '
        Me.ramMain.DropDownWidth = 500
        Me.ramMain.LeftPaneItems.Add(Me.rbnNew)
        Me.ramMain.LeftPaneItems.Add(Me.rbnClose)
        Me.ramMain.LeftPaneItems.Add(Me.rbnEdit)
        Me.ramMain.LeftPaneItems.Add(Me.rbnSave)
        Me.ramMain.LeftPaneItems.Add(Me.rbnCancel)
        Me.ramMain.LeftPaneItems.Add(Me.RibbonSeparator20)
        Me.ramMain.LeftPaneItems.Add(Me.rbnCut)
        Me.ramMain.LeftPaneItems.Add(Me.rbnCopy)
        Me.ramMain.LeftPaneItems.Add(Me.rbnPaste)
        Me.ramMain.LeftPaneItems.Add(Me.RibbonSeparator21)
        Me.ramMain.LeftPaneItems.Add(Me.rbnPrint)
        Me.ramMain.LeftPaneItems.Add(Me.rbnDelete)
        Me.ramMain.LeftPaneItems.Add(Me.rbnNotes)
        Me.ramMain.LeftPaneItems.Add(Me.RibbonSeparator22)
        Me.ramMain.LeftPaneItems.Add(Me.rbnDocs)
        Me.ramMain.LeftPaneItems.Add(Me.RibbonSeparator29)
        Me.ramMain.LeftPaneItems.Add(Me.rmnWindows)
        Me.ramMain.LeftPaneItems.Add(Me.rbnCloseWindows)
        Me.ramMain.LeftPaneItems.Add(Me.rbnCloseAll)
        Me.ramMain.LeftPaneItems.Add(Me.rbnAudit)
        Me.ramMain.LeftPaneItems.Add(Me.rbnCalc)
        Me.ramMain.Name = "ramMain"
        Me.ramMain.RightPaneItems.Add(Me.lHistory)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank1)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory1)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank2)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory2)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank3)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory3)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank4)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory4)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank5)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory5)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank6)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory6)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank7)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory7)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank8)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory8)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank9)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory9)
        Me.ramMain.RightPaneItems.Add(Me.itmBlank10)
        Me.ramMain.RightPaneItems.Add(Me.itmHistory10)
        '
        'rbnNew
        '
        Me.rbnNew.Name = "rbnNew"
        Me.rbnNew.Tag = "btnNew"
        Me.rbnNew.Text = "&New"
        '
        'rbnClose
        '
        Me.rbnClose.Name = "rbnClose"
        Me.rbnClose.Tag = "btnClose"
        Me.rbnClose.Text = "&Close"
        '
        'rbnEdit
        '
        Me.rbnEdit.Name = "rbnEdit"
        Me.rbnEdit.Tag = "btnEdit"
        Me.rbnEdit.Text = "&Edit"
        '
        'rbnSave
        '
        Me.rbnSave.Name = "rbnSave"
        Me.rbnSave.Tag = "btnSave"
        Me.rbnSave.Text = "&Save"
        '
        'rbnCancel
        '
        Me.rbnCancel.Name = "rbnCancel"
        Me.rbnCancel.Tag = "btnCancel"
        Me.rbnCancel.Text = "C&ancel"
        '
        'RibbonSeparator20
        '
        Me.RibbonSeparator20.Name = "RibbonSeparator20"
        '
        'rbnCut
        '
        Me.rbnCut.Name = "rbnCut"
        Me.rbnCut.Tag = "btnCut"
        Me.rbnCut.Text = "Cu&t"
        '
        'rbnCopy
        '
        Me.rbnCopy.Name = "rbnCopy"
        Me.rbnCopy.Tag = "btnCopy"
        Me.rbnCopy.Text = "&Copy"
        '
        'rbnPaste
        '
        Me.rbnPaste.Name = "rbnPaste"
        Me.rbnPaste.Tag = "btnPaste"
        Me.rbnPaste.Text = "&Paste"
        '
        'RibbonSeparator21
        '
        Me.RibbonSeparator21.Name = "RibbonSeparator21"
        '
        'rbnPrint
        '
        Me.rbnPrint.Name = "rbnPrint"
        Me.rbnPrint.Tag = "btnPrint"
        Me.rbnPrint.Text = "&Print"
        '
        'rbnDelete
        '
        Me.rbnDelete.Name = "rbnDelete"
        Me.rbnDelete.Tag = "btnDelete"
        Me.rbnDelete.Text = "&Delete"
        '
        'rbnNotes
        '
        Me.rbnNotes.Name = "rbnNotes"
        Me.rbnNotes.Tag = "btnNotepad"
        Me.rbnNotes.Text = "&Notes"
        '
        'RibbonSeparator22
        '
        Me.RibbonSeparator22.Name = "RibbonSeparator22"
        '
        'rbnDocs
        '
        Me.rbnDocs.Name = "rbnDocs"
        Me.rbnDocs.Tag = "btnDocManager"
        Me.rbnDocs.Text = "&Docs"
        '
        'RibbonSeparator29
        '
        Me.RibbonSeparator29.Name = "RibbonSeparator29"
        '
        'rmnWindows
        '
        Me.rmnWindows.GripHandleVisible = True
        Me.rmnWindows.LargeImage = CType(resources.GetObject("rmnWindows.LargeImage"), System.Drawing.Image)
        Me.rmnWindows.Name = "rmnWindows"
        Me.rmnWindows.Tag = "btnWindows"
        Me.rmnWindows.Text = "&Windows"
        '
        'rbnCloseWindows
        '
        Me.rbnCloseWindows.Name = "rbnCloseWindows"
        Me.rbnCloseWindows.SmallImage = CType(resources.GetObject("rbnCloseWindows.SmallImage"), System.Drawing.Image)
        Me.rbnCloseWindows.Tag = "btnCloseWindows"
        Me.rbnCloseWindows.Text = "Close &All Except Current"
        '
        'rbnCloseAll
        '
        Me.rbnCloseAll.LargeImage = CType(resources.GetObject("rbnCloseAll.LargeImage"), System.Drawing.Image)
        Me.rbnCloseAll.Name = "rbnCloseAll"
        Me.rbnCloseAll.Tag = "btnCloseAll"
        Me.rbnCloseAll.Text = "C&lose All"
        '
        'rbnAudit
        '
        Me.rbnAudit.Name = "rbnAudit"
        Me.rbnAudit.Tag = "btnAudit"
        Me.rbnAudit.Text = "Audit"
        '
        'rbnCalc
        '
        Me.rbnCalc.Name = "rbnCalc"
        Me.rbnCalc.Tag = "btnCalc"
        Me.rbnCalc.Text = "Calculate"
        '
        'lHistory
        '
        Me.lHistory.Items.Add(Me.RibbonLabel1)
        Me.lHistory.Name = "lHistory"
        '
        'RibbonLabel1
        '
        Me.RibbonLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonLabel1.Name = "RibbonLabel1"
        Me.RibbonLabel1.Text = "History"
        '
        'itmBlank1
        '
        Me.itmBlank1.Items.Add(Me.Space1)
        Me.itmBlank1.Name = "itmBlank1"
        '
        'Space1
        '
        Me.Space1.Name = "Space1"
        '
        'itmHistory1
        '
        Me.itmHistory1.Name = "itmHistory1"
        '
        'itmBlank2
        '
        Me.itmBlank2.Items.Add(Me.RibbonLabel3)
        Me.itmBlank2.Name = "itmBlank2"
        '
        'RibbonLabel3
        '
        Me.RibbonLabel3.Name = "RibbonLabel3"
        '
        'itmHistory2
        '
        Me.itmHistory2.Name = "itmHistory2"
        '
        'itmBlank3
        '
        Me.itmBlank3.Items.Add(Me.RibbonLabel4)
        Me.itmBlank3.Name = "itmBlank3"
        '
        'RibbonLabel4
        '
        Me.RibbonLabel4.Name = "RibbonLabel4"
        '
        'itmHistory3
        '
        Me.itmHistory3.Name = "itmHistory3"
        '
        'itmBlank4
        '
        Me.itmBlank4.Items.Add(Me.RibbonLabel5)
        Me.itmBlank4.Name = "itmBlank4"
        '
        'RibbonLabel5
        '
        Me.RibbonLabel5.Name = "RibbonLabel5"
        '
        'itmHistory4
        '
        Me.itmHistory4.Name = "itmHistory4"
        '
        'itmBlank5
        '
        Me.itmBlank5.Items.Add(Me.RibbonLabel6)
        Me.itmBlank5.Name = "itmBlank5"
        '
        'RibbonLabel6
        '
        Me.RibbonLabel6.Name = "RibbonLabel6"
        '
        'itmHistory5
        '
        Me.itmHistory5.Name = "itmHistory5"
        '
        'itmBlank6
        '
        Me.itmBlank6.Items.Add(Me.RibbonLabel7)
        Me.itmBlank6.Name = "itmBlank6"
        '
        'RibbonLabel7
        '
        Me.RibbonLabel7.Name = "RibbonLabel7"
        '
        'itmHistory6
        '
        Me.itmHistory6.Name = "itmHistory6"
        '
        'itmBlank7
        '
        Me.itmBlank7.Items.Add(Me.lBlank1)
        Me.itmBlank7.Name = "itmBlank7"
        '
        'lBlank1
        '
        Me.lBlank1.Name = "lBlank1"
        '
        'itmHistory7
        '
        Me.itmHistory7.Name = "itmHistory7"
        '
        'itmBlank8
        '
        Me.itmBlank8.Items.Add(Me.RibbonLabel2)
        Me.itmBlank8.Name = "itmBlank8"
        '
        'RibbonLabel2
        '
        Me.RibbonLabel2.Name = "RibbonLabel2"
        '
        'itmHistory8
        '
        Me.itmHistory8.Name = "itmHistory8"
        '
        'itmBlank9
        '
        Me.itmBlank9.Items.Add(Me.RibbonLabel8)
        Me.itmBlank9.Name = "itmBlank9"
        '
        'RibbonLabel8
        '
        Me.RibbonLabel8.Name = "RibbonLabel8"
        '
        'itmHistory9
        '
        Me.itmHistory9.Name = "itmHistory9"
        '
        'itmBlank10
        '
        Me.itmBlank10.Items.Add(Me.RibbonLabel9)
        Me.itmBlank10.Name = "itmBlank10"
        '
        'RibbonLabel9
        '
        Me.RibbonLabel9.Name = "RibbonLabel9"
        '
        'itmHistory10
        '
        Me.itmHistory10.Name = "itmHistory10"
        '
        'RibbonBottomToolBar1
        '
        Me.RibbonBottomToolBar1.Name = "RibbonBottomToolBar1"
        Me.RibbonBottomToolBar1.Visible = False
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.BelowRibbon = True
        Me.RibbonQat1.ItemLinks.Add(Me.rbnNew)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnClose)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnEdit)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnSave)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnCancel)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnPrint)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnNotes)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnDocs)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnAudit)
        Me.RibbonQat1.ItemLinks.Add(Me.rbnCalc)
        Me.RibbonQat1.Name = "RibbonQat1"
        '
        'RBTabHome
        '
        Me.RBTabHome.Groups.Add(Me.grpMiscellaneous)
        Me.RBTabHome.Groups.Add(Me.grpReporting)
        Me.RBTabHome.Groups.Add(Me.grpMainMenu)
        Me.RBTabHome.Groups.Add(Me.grpFinanceGroup)
        Me.RBTabHome.Name = "RBTabHome"
        Me.RBTabHome.Text = "&Home"
        '
        'grpMiscellaneous
        '
        Me.grpMiscellaneous.Items.Add(Me.RibbonSeparator10)
        Me.grpMiscellaneous.Items.Add(Me.rmnDocManager)
        Me.grpMiscellaneous.Items.Add(Me.rmnCustomTabsDesigner)
        Me.grpMiscellaneous.Name = "grpMiscellaneous"
        Me.grpMiscellaneous.Text = "Miscellaneous"
        '
        'RibbonSeparator10
        '
        Me.RibbonSeparator10.Name = "RibbonSeparator10"
        '
        'rmnDocManager
        '
        Me.rmnDocManager.LargeImage = CType(resources.GetObject("rmnDocManager.LargeImage"), System.Drawing.Image)
        Me.rmnDocManager.Name = "rmnDocManager"
        Me.rmnDocManager.Text = "&Document Manager"
        '
        'rmnCustomTabsDesigner
        '
        Me.rmnCustomTabsDesigner.LargeImage = CType(resources.GetObject("rmnCustomTabsDesigner.LargeImage"), System.Drawing.Image)
        Me.rmnCustomTabsDesigner.Name = "rmnCustomTabsDesigner"
        Me.rmnCustomTabsDesigner.Text = "&Custom Tabs Designer"
        '
        'grpReporting
        '
        Me.grpReporting.Name = "grpReporting"
        Me.grpReporting.Text = "Reporting"
        '
        'grpMainMenu
        '
        Me.grpMainMenu.Items.Add(Me.rmnEnquiry)
        Me.grpMainMenu.Items.Add(Me.RibbonSeparator13)
        Me.grpMainMenu.Items.Add(Me.rmnAction)
        Me.grpMainMenu.Name = "grpMainMenu"
        Me.grpMainMenu.Text = "Main Menu"
        '
        'rmnEnquiry
        '
        Me.rmnEnquiry.Name = "rmnEnquiry"
        Me.rmnEnquiry.Text = "&Enquiry"
        '
        'RibbonSeparator13
        '
        Me.RibbonSeparator13.Name = "RibbonSeparator13"
        '
        'rmnAction
        '
        Me.rmnAction.LargeImage = CType(resources.GetObject("rmnAction.LargeImage"), System.Drawing.Image)
        Me.rmnAction.Name = "rmnAction"
        Me.rmnAction.Text = "&Action"
        '
        'grpFinanceGroup
        '
        Me.grpFinanceGroup.Items.Add(Me.rcbFinanceGroup)
        Me.grpFinanceGroup.Items.Add(Me.rcbViewAllGroups)
        Me.grpFinanceGroup.Name = "grpFinanceGroup"
        Me.grpFinanceGroup.Text = "Finance Group"
        '
        'rcbFinanceGroup
        '
        Me.rcbFinanceGroup.CanBeAddedToQat = False
        Me.rcbFinanceGroup.Name = "rcbFinanceGroup"
        Me.rcbFinanceGroup.ReadOnly = True
        Me.rcbFinanceGroup.TextAreaWidth = 100
        '
        'rcbViewAllGroups
        '
        Me.rcbViewAllGroups.CanBeAddedToQat = False
        Me.rcbViewAllGroups.Name = "rcbViewAllGroups"
        Me.rcbViewAllGroups.Text = "View All"
        '
        'rbTabUnderwritingClaims
        '
        Me.rbTabUnderwritingClaims.Groups.Add(Me.grpUnderwriting)
        Me.rbTabUnderwritingClaims.Groups.Add(Me.grpClaims)
        Me.rbTabUnderwritingClaims.Groups.Add(Me.grpMainMenu1)
        Me.rbTabUnderwritingClaims.Groups.Add(Me.grpFinanceGroup1)
        Me.rbTabUnderwritingClaims.Name = "rbTabUnderwritingClaims"
        Me.rbTabUnderwritingClaims.Text = "&Underwriting and Claims"
        '
        'grpUnderwriting
        '
        Me.grpUnderwriting.Items.Add(Me.rmnUnderwritingTools)
        Me.grpUnderwriting.Name = "grpUnderwriting"
        Me.grpUnderwriting.Text = "Underwriting"
        '
        'rmnUnderwritingTools
        '
        Me.rmnUnderwritingTools.Name = "rmnUnderwritingTools"
        Me.rmnUnderwritingTools.SmallImage = CType(resources.GetObject("rmnUnderwritingTools.SmallImage"), System.Drawing.Image)
        Me.rmnUnderwritingTools.Text = "&Underwriting Tools"
        '
        'grpClaims
        '
        Me.grpClaims.Items.Add(Me.rmnClaimsReporting)
        Me.grpClaims.Name = "grpClaims"
        Me.grpClaims.Text = "Claims"
        '
        'rmnClaimsReporting
        '
        Me.rmnClaimsReporting.LargeImage = CType(resources.GetObject("rmnClaimsReporting.LargeImage"), System.Drawing.Image)
        Me.rmnClaimsReporting.Name = "rmnClaimsReporting"
        Me.rmnClaimsReporting.Text = "&Reporting"
        '
        'grpMainMenu1
        '
        Me.grpMainMenu1.Items.Add(Me.rmnEnquiry1)
        Me.grpMainMenu1.Items.Add(Me.RibbonSeparator131)
        Me.grpMainMenu1.Items.Add(Me.rmnAction1)
        Me.grpMainMenu1.Name = "grpMainMenu1"
        Me.grpMainMenu1.Text = "Main Menu"
        '
        'rmnEnquiry1
        '
        Me.rmnEnquiry1.LargeImage = CType(resources.GetObject("rmnEnquiry1.LargeImage"), System.Drawing.Image)
        Me.rmnEnquiry1.Name = "rmnEnquiry1"
        Me.rmnEnquiry1.Text = "&Enquiry"
        '
        'RibbonSeparator131
        '
        Me.RibbonSeparator131.Name = "RibbonSeparator131"
        '
        'rmnAction1
        '
        Me.rmnAction1.LargeImage = CType(resources.GetObject("rmnAction1.LargeImage"), System.Drawing.Image)
        Me.rmnAction1.Name = "rmnAction1"
        Me.rmnAction1.Text = "&Action"
        '
        'grpFinanceGroup1
        '
        Me.grpFinanceGroup1.Items.Add(Me.rcbFinanceGroup1)
        Me.grpFinanceGroup1.Items.Add(Me.rcbViewAllGroups1)
        Me.grpFinanceGroup1.Name = "grpFinanceGroup1"
        Me.grpFinanceGroup1.Text = "Finance Group"
        '
        'rcbFinanceGroup1
        '
        Me.rcbFinanceGroup1.CanBeAddedToQat = False
        Me.rcbFinanceGroup1.Name = "rcbFinanceGroup1"
        Me.rcbFinanceGroup1.ReadOnly = True
        Me.rcbFinanceGroup1.TextAreaWidth = 100
        '
        'rcbViewAllGroups1
        '
        Me.rcbViewAllGroups1.CanBeAddedToQat = False
        Me.rcbViewAllGroups1.Name = "rcbViewAllGroups1"
        Me.rcbViewAllGroups1.Text = "View All"
        '
        'rbTabAccounts
        '
        Me.rbTabAccounts.Groups.Add(Me.grpLedgers)
        Me.rbTabAccounts.Groups.Add(Me.grpMainMenu2)
        Me.rbTabAccounts.Groups.Add(Me.grpFinanceGroup2)
        Me.rbTabAccounts.Name = "rbTabAccounts"
        Me.rbTabAccounts.Text = "&Accounts"
        '
        'grpLedgers
        '
        Me.grpLedgers.Items.Add(Me.RibbonSeparator11)
        Me.grpLedgers.Items.Add(Me.rmnGeneralLedger)
        Me.grpLedgers.Items.Add(Me.RibbonSeparator12)
        Me.grpLedgers.Items.Add(Me.rmnLedgerReporting)
        Me.grpLedgers.Name = "grpLedgers"
        Me.grpLedgers.Text = "Ledgers"
        '
        'RibbonSeparator11
        '
        Me.RibbonSeparator11.Name = "RibbonSeparator11"
        '
        'rmnGeneralLedger
        '
        Me.rmnGeneralLedger.Name = "rmnGeneralLedger"
        Me.rmnGeneralLedger.Text = "&General Ledger"
        '
        'RibbonSeparator12
        '
        Me.RibbonSeparator12.Name = "RibbonSeparator12"
        '
        'rmnLedgerReporting
        '
        Me.rmnLedgerReporting.Items.Add(Me.rmnCashAgedAnalysis)
        Me.rmnLedgerReporting.Items.Add(Me.rmnItemAgedAnalysis)
        Me.rmnLedgerReporting.Items.Add(Me.rmnLedgersOutstanding)
        Me.rmnLedgerReporting.Items.Add(Me.rmnLedgerReports)
        Me.rmnLedgerReporting.Items.Add(Me.rmnManReconcil)
        Me.rmnLedgerReporting.Items.Add(Me.rmnMiscReports)
        Me.rmnLedgerReporting.Name = "rmnLedgerReporting"
        Me.rmnLedgerReporting.SmallImage = CType(resources.GetObject("rmnLedgerReporting.SmallImage"), System.Drawing.Image)
        Me.rmnLedgerReporting.Text = "&Reporting"
        '
        'rmnCashAgedAnalysis
        '
        Me.rmnCashAgedAnalysis.Name = "rmnCashAgedAnalysis"
        Me.rmnCashAgedAnalysis.SmallImage = CType(resources.GetObject("rmnCashAgedAnalysis.SmallImage"), System.Drawing.Image)
        Me.rmnCashAgedAnalysis.Text = "Cash Aged Analysis"
        '
        'rmnItemAgedAnalysis
        '
        Me.rmnItemAgedAnalysis.Name = "rmnItemAgedAnalysis"
        Me.rmnItemAgedAnalysis.SmallImage = CType(resources.GetObject("rmnItemAgedAnalysis.SmallImage"), System.Drawing.Image)
        Me.rmnItemAgedAnalysis.Text = "Item Aged Analysis"
        '
        'rmnLedgersOutstanding
        '
        Me.rmnLedgersOutstanding.Name = "rmnLedgersOutstanding"
        Me.rmnLedgersOutstanding.SmallImage = CType(resources.GetObject("rmnLedgersOutstanding.SmallImage"), System.Drawing.Image)
        Me.rmnLedgersOutstanding.Text = "Ledgers Outstanding"
        '
        'rmnLedgerReports
        '
        Me.rmnLedgerReports.Name = "rmnLedgerReports"
        Me.rmnLedgerReports.SmallImage = CType(resources.GetObject("rmnLedgerReports.SmallImage"), System.Drawing.Image)
        Me.rmnLedgerReports.Text = "Ledger Reports"
        '
        'rmnManReconcil
        '
        Me.rmnManReconcil.Name = "rmnManReconcil"
        Me.rmnManReconcil.SmallImage = CType(resources.GetObject("rmnManReconcil.SmallImage"), System.Drawing.Image)
        Me.rmnManReconcil.Text = "Manual Reconcilation"
        '
        'rmnMiscReports
        '
        Me.rmnMiscReports.Name = "rmnMiscReports"
        Me.rmnMiscReports.SmallImage = CType(resources.GetObject("rmnMiscReports.SmallImage"), System.Drawing.Image)
        Me.rmnMiscReports.Text = "Miscellaneous Reports"
        '
        'grpMainMenu2
        '
        Me.grpMainMenu2.Items.Add(Me.rmnEnquiry2)
        Me.grpMainMenu2.Items.Add(Me.RibbonSeparator132)
        Me.grpMainMenu2.Items.Add(Me.rmnAction2)
        Me.grpMainMenu2.Name = "grpMainMenu2"
        Me.grpMainMenu2.Text = "Main Menu"
        '
        'rmnEnquiry2
        '
        Me.rmnEnquiry2.LargeImage = CType(resources.GetObject("rmnEnquiry2.LargeImage"), System.Drawing.Image)
        Me.rmnEnquiry2.Name = "rmnEnquiry2"
        Me.rmnEnquiry2.Text = "&Enquiry"
        '
        'RibbonSeparator132
        '
        Me.RibbonSeparator132.Name = "RibbonSeparator132"
        '
        'rmnAction2
        '
        Me.rmnAction2.LargeImage = CType(resources.GetObject("rmnAction2.LargeImage"), System.Drawing.Image)
        Me.rmnAction2.Name = "rmnAction2"
        Me.rmnAction2.Text = "&Action"
        '
        'grpFinanceGroup2
        '
        Me.grpFinanceGroup2.Items.Add(Me.rcbFinanceGroup2)
        Me.grpFinanceGroup2.Items.Add(Me.rcbViewAllGroups2)
        Me.grpFinanceGroup2.Name = "grpFinanceGroup2"
        Me.grpFinanceGroup2.Text = "Finance Group"
        '
        'rcbFinanceGroup2
        '
        Me.rcbFinanceGroup2.CanBeAddedToQat = False
        Me.rcbFinanceGroup2.Name = "rcbFinanceGroup2"
        Me.rcbFinanceGroup2.ReadOnly = True
        Me.rcbFinanceGroup2.TextAreaWidth = 100
        '
        'rcbViewAllGroups2
        '
        Me.rcbViewAllGroups2.CanBeAddedToQat = False
        Me.rcbViewAllGroups2.Name = "rcbViewAllGroups2"
        Me.rcbViewAllGroups2.Text = "View All"
        '
        'rbTabReinsurance
        '
        Me.rbTabReinsurance.Groups.Add(Me.grpReinsurance)
        Me.rbTabReinsurance.Groups.Add(Me.grpReinsuranceReports)
        Me.rbTabReinsurance.Groups.Add(Me.grpMainMenu3)
        Me.rbTabReinsurance.Groups.Add(Me.grpFinanceGroup3)
        Me.rbTabReinsurance.Name = "rbTabReinsurance"
        Me.rbTabReinsurance.Text = "&Reinsurance"
        '
        'grpReinsurance
        '
        Me.grpReinsurance.Items.Add(Me.RibbonSeparator14)
        Me.grpReinsurance.Items.Add(Me.rmnProcessing)
        Me.grpReinsurance.Name = "grpReinsurance"
        Me.grpReinsurance.Text = "Reinsurance"
        '
        'RibbonSeparator14
        '
        Me.RibbonSeparator14.Name = "RibbonSeparator14"
        '
        'rmnProcessing
        '
        Me.rmnProcessing.Name = "rmnProcessing"
        Me.rmnProcessing.SmallImage = CType(resources.GetObject("rmnProcessing.SmallImage"), System.Drawing.Image)
        Me.rmnProcessing.Text = "Pro&cessing"
        '
        'grpReinsuranceReports
        '
        Me.grpReinsuranceReports.Items.Add(Me.rmnLossesOccurring)
        Me.grpReinsuranceReports.Items.Add(Me.rmnReinsuranceReports)
        Me.grpReinsuranceReports.Name = "grpReinsuranceReports"
        Me.grpReinsuranceReports.Text = "Reports"
        '
        'rmnLossesOccurring
        '
        Me.rmnLossesOccurring.Enabled = False
        Me.rmnLossesOccurring.LargeImage = CType(resources.GetObject("rmnLossesOccurring.LargeImage"), System.Drawing.Image)
        Me.rmnLossesOccurring.Name = "rmnLossesOccurring"
        Me.rmnLossesOccurring.SmallImage = CType(resources.GetObject("rmnLossesOccurring.SmallImage"), System.Drawing.Image)
        Me.rmnLossesOccurring.Text = "&Losses Occurring"
        '
        'rmnReinsuranceReports
        '
        Me.rmnReinsuranceReports.Enabled = False
        Me.rmnReinsuranceReports.Name = "rmnReinsuranceReports"
        Me.rmnReinsuranceReports.SmallImage = CType(resources.GetObject("rmnReinsuranceReports.SmallImage"), System.Drawing.Image)
        Me.rmnReinsuranceReports.Text = "&Reinsurance Reports"
        '
        'grpMainMenu3
        '
        Me.grpMainMenu3.Items.Add(Me.rmnEnquiry3)
        Me.grpMainMenu3.Items.Add(Me.RibbonSeparator133)
        Me.grpMainMenu3.Items.Add(Me.rmnAction3)
        Me.grpMainMenu3.Name = "grpMainMenu3"
        Me.grpMainMenu3.Text = "Main Menu"
        '
        'rmnEnquiry3
        '
        Me.rmnEnquiry3.LargeImage = CType(resources.GetObject("rmnEnquiry3.LargeImage"), System.Drawing.Image)
        Me.rmnEnquiry3.Name = "rmnEnquiry3"
        Me.rmnEnquiry3.Text = "&Enquiry"
        '
        'RibbonSeparator133
        '
        Me.RibbonSeparator133.Name = "RibbonSeparator133"
        '
        'rmnAction3
        '
        Me.rmnAction3.LargeImage = CType(resources.GetObject("rmnAction3.LargeImage"), System.Drawing.Image)
        Me.rmnAction3.Name = "rmnAction3"
        Me.rmnAction3.Text = "&Action"
        '
        'grpFinanceGroup3
        '
        Me.grpFinanceGroup3.Items.Add(Me.rcbFinanceGroup3)
        Me.grpFinanceGroup3.Items.Add(Me.rcbViewAllGroups3)
        Me.grpFinanceGroup3.Name = "grpFinanceGroup3"
        Me.grpFinanceGroup3.Text = "Finance Group"
        '
        'rcbFinanceGroup3
        '
        Me.rcbFinanceGroup3.CanBeAddedToQat = False
        Me.rcbFinanceGroup3.Name = "rcbFinanceGroup3"
        Me.rcbFinanceGroup3.ReadOnly = True
        Me.rcbFinanceGroup3.TextAreaWidth = 100
        '
        'rcbViewAllGroups3
        '
        Me.rcbViewAllGroups3.CanBeAddedToQat = False
        Me.rcbViewAllGroups3.Name = "rcbViewAllGroups3"
        Me.rcbViewAllGroups3.Text = "View All"
        '
        'rbTabTransactions
        '
        Me.rbTabTransactions.Groups.Add(Me.grpTransactions)
        Me.rbTabTransactions.Groups.Add(Me.grpMainMenu4)
        Me.rbTabTransactions.Groups.Add(Me.grpFinanceGroup4)
        Me.rbTabTransactions.Name = "rbTabTransactions"
        Me.rbTabTransactions.Text = "&Transactions"
        '
        'grpTransactions
        '
        Me.grpTransactions.Items.Add(Me.RibbonSeparator3)
        Me.grpTransactions.Items.Add(Me.RibbonSeparator4)
        Me.grpTransactions.Items.Add(Me.rmnTransactionReporting)
        Me.grpTransactions.Items.Add(Me.RibbonSeparator1)
        Me.grpTransactions.Items.Add(Me.rmnMessages)
        Me.grpTransactions.Name = "grpTransactions"
        Me.grpTransactions.Text = "Transactions"
        '
        'RibbonSeparator3
        '
        Me.RibbonSeparator3.Name = "RibbonSeparator3"
        '
        'RibbonSeparator4
        '
        Me.RibbonSeparator4.Name = "RibbonSeparator4"
        '
        'rmnTransactionReporting
        '
        Me.rmnTransactionReporting.Enabled = False
        Me.rmnTransactionReporting.LargeImage = CType(resources.GetObject("rmnTransactionReporting.LargeImage"), System.Drawing.Image)
        Me.rmnTransactionReporting.Name = "rmnTransactionReporting"
        Me.rmnTransactionReporting.Text = "&Reporting"
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.Name = "RibbonSeparator1"
        '
        'rmnMessages
        '
        Me.rmnMessages.Items.Add(Me.rmnLMCS)
        Me.rmnMessages.Items.Add(Me.rmnILU)
        Me.rmnMessages.Items.Add(Me.rmnLIRMA)
        Me.rmnMessages.LargeImage = CType(resources.GetObject("rmnMessages.LargeImage"), System.Drawing.Image)
        Me.rmnMessages.Name = "rmnMessages"
        Me.rmnMessages.SmallImage = CType(resources.GetObject("rmnMessages.SmallImage"), System.Drawing.Image)
        Me.rmnMessages.Text = "&Messages"
        '
        'rmnLMCS
        '
        Me.rmnLMCS.LargeImage = CType(resources.GetObject("rmnLMCS.LargeImage"), System.Drawing.Image)
        Me.rmnLMCS.Name = "rmnLMCS"
        Me.rmnLMCS.Text = "LMCS"
        '
        'rmnILU
        '
        Me.rmnILU.Items.Add(Me.rmnILUReports)
        Me.rmnILU.LargeImage = CType(resources.GetObject("rmnILU.LargeImage"), System.Drawing.Image)
        Me.rmnILU.Name = "rmnILU"
        Me.rmnILU.Text = "ILU"
        '
        'rmnILUReports
        '
        Me.rmnILUReports.Name = "rmnILUReports"
        Me.rmnILUReports.Text = "Reports"
        Me.rmnILUReports.Visible = False
        '
        'rmnLIRMA
        '
        Me.rmnLIRMA.Enabled = False
        Me.rmnLIRMA.Items.Add(Me.rmnLIRMAReports)
        Me.rmnLIRMA.LargeImage = CType(resources.GetObject("rmnLIRMA.LargeImage"), System.Drawing.Image)
        Me.rmnLIRMA.Name = "rmnLIRMA"
        Me.rmnLIRMA.Text = "LIRMA"
        '
        'rmnLIRMAReports
        '
        Me.rmnLIRMAReports.Name = "rmnLIRMAReports"
        Me.rmnLIRMAReports.Text = "Reports"
        '
        'grpMainMenu4
        '
        Me.grpMainMenu4.Items.Add(Me.rmnEnquiry4)
        Me.grpMainMenu4.Items.Add(Me.RibbonSeparator134)
        Me.grpMainMenu4.Items.Add(Me.rmnAction4)
        Me.grpMainMenu4.Name = "grpMainMenu4"
        Me.grpMainMenu4.Text = "Main Menu"
        '
        'rmnEnquiry4
        '
        Me.rmnEnquiry4.LargeImage = CType(resources.GetObject("rmnEnquiry4.LargeImage"), System.Drawing.Image)
        Me.rmnEnquiry4.Name = "rmnEnquiry4"
        Me.rmnEnquiry4.Text = "&Enquiry"
        '
        'RibbonSeparator134
        '
        Me.RibbonSeparator134.Name = "RibbonSeparator134"
        '
        'rmnAction4
        '
        Me.rmnAction4.LargeImage = CType(resources.GetObject("rmnAction4.LargeImage"), System.Drawing.Image)
        Me.rmnAction4.Name = "rmnAction4"
        Me.rmnAction4.Text = "&Action"
        '
        'grpFinanceGroup4
        '
        Me.grpFinanceGroup4.Items.Add(Me.rcbFinanceGroup4)
        Me.grpFinanceGroup4.Items.Add(Me.rcbViewAllGroups4)
        Me.grpFinanceGroup4.Name = "grpFinanceGroup4"
        Me.grpFinanceGroup4.Text = "Finance Group"
        '
        'rcbFinanceGroup4
        '
        Me.rcbFinanceGroup4.CanBeAddedToQat = False
        Me.rcbFinanceGroup4.Name = "rcbFinanceGroup4"
        Me.rcbFinanceGroup4.ReadOnly = True
        Me.rcbFinanceGroup4.TextAreaWidth = 100
        '
        'rcbViewAllGroups4
        '
        Me.rcbViewAllGroups4.CanBeAddedToQat = False
        Me.rcbViewAllGroups4.Name = "rcbViewAllGroups4"
        Me.rcbViewAllGroups4.Text = "View All"
        '
        'rbTabTableFiles
        '
        Me.rbTabTableFiles.Groups.Add(Me.grpTableFiles)
        Me.rbTabTableFiles.Groups.Add(Me.grpSysAdmin)
        Me.rbTabTableFiles.Groups.Add(Me.grpMainMenu5)
        Me.rbTabTableFiles.Groups.Add(Me.grpFinanceGroup5)
        Me.rbTabTableFiles.Name = "rbTabTableFiles"
        Me.rbTabTableFiles.Text = "&Administration"
        '
        'grpTableFiles
        '
        Me.grpTableFiles.Items.Add(Me.rmnUnderwriting)
        Me.grpTableFiles.Items.Add(Me.RibbonSeparator5)
        Me.grpTableFiles.Items.Add(Me.rmnClaims)
        Me.grpTableFiles.Items.Add(Me.RibbonSeparator6)
        Me.grpTableFiles.Items.Add(Me.rmnUser)
        Me.grpTableFiles.Items.Add(Me.RibbonSeparator7)
        Me.grpTableFiles.Items.Add(Me.rmnMiscellaneous)
        Me.grpTableFiles.Items.Add(Me.RibbonSeparator8)
        Me.grpTableFiles.Items.Add(Me.rmnReinsurance)
        Me.grpTableFiles.Items.Add(Me.RibbonSeparator9)
        Me.grpTableFiles.Items.Add(Me.rmnAccounting)
        Me.grpTableFiles.Name = "grpTableFiles"
        Me.grpTableFiles.Text = "Table Files"
        '
        'rmnUnderwriting
        '
        Me.rmnUnderwriting.LargeImage = CType(resources.GetObject("rmnUnderwriting.LargeImage"), System.Drawing.Image)
        Me.rmnUnderwriting.Name = "rmnUnderwriting"
        Me.rmnUnderwriting.Text = "&Underwriting"
        '
        'RibbonSeparator5
        '
        Me.RibbonSeparator5.Name = "RibbonSeparator5"
        '
        'rmnClaims
        '
        Me.rmnClaims.LargeImage = CType(resources.GetObject("rmnClaims.LargeImage"), System.Drawing.Image)
        Me.rmnClaims.Name = "rmnClaims"
        Me.rmnClaims.Text = "&Claims"
        '
        'RibbonSeparator6
        '
        Me.RibbonSeparator6.Name = "RibbonSeparator6"
        '
        'rmnUser
        '
        Me.rmnUser.LargeImage = CType(resources.GetObject("rmnUser.LargeImage"), System.Drawing.Image)
        Me.rmnUser.Name = "rmnUser"
        Me.rmnUser.Text = "&User"
        '
        'RibbonSeparator7
        '
        Me.RibbonSeparator7.Name = "RibbonSeparator7"
        '
        'rmnMiscellaneous
        '
        Me.rmnMiscellaneous.LargeImage = CType(resources.GetObject("rmnMiscellaneous.LargeImage"), System.Drawing.Image)
        Me.rmnMiscellaneous.Name = "rmnMiscellaneous"
        Me.rmnMiscellaneous.Text = "&Miscellaneous"
        '
        'RibbonSeparator8
        '
        Me.RibbonSeparator8.Name = "RibbonSeparator8"
        '
        'rmnReinsurance
        '
        Me.rmnReinsurance.LargeImage = CType(resources.GetObject("rmnReinsurance.LargeImage"), System.Drawing.Image)
        Me.rmnReinsurance.Name = "rmnReinsurance"
        Me.rmnReinsurance.Text = "&Reinsurance"
        '
        'RibbonSeparator9
        '
        Me.RibbonSeparator9.Name = "RibbonSeparator9"
        '
        'rmnAccounting
        '
        Me.rmnAccounting.LargeImage = CType(resources.GetObject("rmnAccounting.LargeImage"), System.Drawing.Image)
        Me.rmnAccounting.Name = "rmnAccounting"
        Me.rmnAccounting.SmallImage = CType(resources.GetObject("rmnAccounting.SmallImage"), System.Drawing.Image)
        Me.rmnAccounting.Text = "&Accounting"
        '
        'grpSysAdmin
        '
        Me.grpSysAdmin.Items.Add(Me.rmnSysAdmin)
        Me.grpSysAdmin.Name = "grpSysAdmin"
        Me.grpSysAdmin.Text = "System Administration"
        '
        'rmnSysAdmin
        '
        Me.rmnSysAdmin.GripHandleVisible = True
        Me.rmnSysAdmin.LargeImage = CType(resources.GetObject("rmnSysAdmin.LargeImage"), System.Drawing.Image)
        Me.rmnSysAdmin.Name = "rmnSysAdmin"
        Me.rmnSysAdmin.SmallImage = CType(resources.GetObject("rmnSysAdmin.SmallImage"), System.Drawing.Image)
        Me.rmnSysAdmin.Text = "&SysAdmin Options"
        '
        'grpMainMenu5
        '
        Me.grpMainMenu5.Items.Add(Me.rmnEnquiry5)
        Me.grpMainMenu5.Items.Add(Me.RibbonSeparator135)
        Me.grpMainMenu5.Items.Add(Me.rmnAction5)
        Me.grpMainMenu5.Name = "grpMainMenu5"
        Me.grpMainMenu5.Text = "Main Menu"
        '
        'rmnEnquiry5
        '
        Me.rmnEnquiry5.LargeImage = CType(resources.GetObject("rmnEnquiry5.LargeImage"), System.Drawing.Image)
        Me.rmnEnquiry5.Name = "rmnEnquiry5"
        Me.rmnEnquiry5.Text = "&Enquiry"
        '
        'RibbonSeparator135
        '
        Me.RibbonSeparator135.Name = "RibbonSeparator135"
        '
        'rmnAction5
        '
        Me.rmnAction5.LargeImage = CType(resources.GetObject("rmnAction5.LargeImage"), System.Drawing.Image)
        Me.rmnAction5.Name = "rmnAction5"
        Me.rmnAction5.Text = "&Action"
        '
        'grpFinanceGroup5
        '
        Me.grpFinanceGroup5.Items.Add(Me.rcbFinanceGroup5)
        Me.grpFinanceGroup5.Items.Add(Me.rcbViewAllGroups5)
        Me.grpFinanceGroup5.Name = "grpFinanceGroup5"
        Me.grpFinanceGroup5.Text = "Finance Group"
        '
        'rcbFinanceGroup5
        '
        Me.rcbFinanceGroup5.CanBeAddedToQat = False
        Me.rcbFinanceGroup5.Name = "rcbFinanceGroup5"
        Me.rcbFinanceGroup5.ReadOnly = True
        Me.rcbFinanceGroup5.TextAreaWidth = 100
        '
        'rcbViewAllGroups5
        '
        Me.rcbViewAllGroups5.CanBeAddedToQat = False
        Me.rcbViewAllGroups5.Name = "rcbViewAllGroups5"
        Me.rcbViewAllGroups5.Text = "View All"
        '
        'RibbonTopToolBar1
        '
        Me.RibbonTopToolBar1.Name = "RibbonTopToolBar1"
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(736, 453)
        Me.Controls.Add(Me.rbnMain)
        Me.Name = "Form2"
        Me.Text = "Except"
        CType(Me.rbnMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbnMain As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents ramMain As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents rbnNew As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnClose As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnEdit As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnSave As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnCancel As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator20 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbnCut As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnCopy As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnPaste As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator21 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbnPrint As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnDelete As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnNotes As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator22 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbnDocs As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator29 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnWindows As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbnCloseWindows As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnCloseAll As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnAudit As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbnCalc As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents lHistory As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel1 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmBlank1 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents Space1 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory1 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank2 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel3 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory2 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank3 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel4 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory3 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank4 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel5 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory4 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank5 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel6 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory5 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank6 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel7 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory6 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank7 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents lBlank1 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory7 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank8 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel2 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory8 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank9 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel8 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory9 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents itmBlank10 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonLabel9 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents itmHistory10 As C1.Win.C1Ribbon.RibbonListItem
    Friend WithEvents RibbonBottomToolBar1 As C1.Win.C1Ribbon.RibbonBottomToolBar
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents RBTabHome As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpMiscellaneous As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonSeparator10 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnDocManager As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnCustomTabsDesigner As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpReporting As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents grpMainMenu As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnEnquiry As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator13 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAction As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpFinanceGroup As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rcbFinanceGroup As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents rcbViewAllGroups As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents rbTabUnderwritingClaims As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpUnderwriting As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnUnderwritingTools As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpClaims As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnClaimsReporting As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpMainMenu1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnEnquiry1 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator131 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAction1 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpFinanceGroup1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rcbFinanceGroup1 As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents rcbViewAllGroups1 As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents rbTabAccounts As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpLedgers As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonSeparator11 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnGeneralLedger As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator12 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnLedgerReporting As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnCashAgedAnalysis As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnItemAgedAnalysis As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnLedgersOutstanding As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnLedgerReports As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnManReconcil As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnMiscReports As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpMainMenu2 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnEnquiry2 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator132 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAction2 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpFinanceGroup2 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rcbFinanceGroup2 As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents rcbViewAllGroups2 As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents rbTabReinsurance As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpReinsurance As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonSeparator14 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnProcessing As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpReinsuranceReports As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnLossesOccurring As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnReinsuranceReports As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpMainMenu3 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnEnquiry3 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator133 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAction3 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpFinanceGroup3 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rcbFinanceGroup3 As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents rcbViewAllGroups3 As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents rbTabTransactions As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpTransactions As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonSeparator3 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator4 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnTransactionReporting As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator1 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnMessages As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnLMCS As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnILU As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnILUReports As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnLIRMA As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rmnLIRMAReports As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpMainMenu4 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnEnquiry4 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator134 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAction4 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpFinanceGroup4 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rcbFinanceGroup4 As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents rcbViewAllGroups4 As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents rbTabTableFiles As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpTableFiles As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnUnderwriting As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator5 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnClaims As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator6 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnUser As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator7 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnMiscellaneous As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator8 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnReinsurance As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator9 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAccounting As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpSysAdmin As C1.Win.C1Ribbon.RibbonGroup
    Private WithEvents rmnSysAdmin As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpMainMenu5 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rmnEnquiry5 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents RibbonSeparator135 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rmnAction5 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents grpFinanceGroup5 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rcbFinanceGroup5 As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents rcbViewAllGroups5 As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents RibbonTopToolBar1 As C1.Win.C1Ribbon.RibbonTopToolBar

End Class
