Namespace App.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlForm
    Inherits Telerik.WinControls.UI.RadForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As Object

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BreezeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2007BlueMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2007SilverMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2007BlackMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2010BlueMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2010SilverMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2010BlackMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Windows7MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupAndRestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackDatabasesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BreezeTheme1 = New Telerik.WinControls.Themes.BreezeTheme()
        Me.DesertTheme1 = New Telerik.WinControls.Themes.DesertTheme()
        Me.Office2007BlackTheme1 = New Telerik.WinControls.Themes.Office2007BlackTheme()
        Me.Office2007SilverTheme1 = New Telerik.WinControls.Themes.Office2007SilverTheme()
        Me.Office2010BlackTheme1 = New Telerik.WinControls.Themes.Office2010BlackTheme()
        Me.Office2010BlueTheme1 = New Telerik.WinControls.Themes.Office2010BlueTheme()
        Me.Office2010SilverTheme1 = New Telerik.WinControls.Themes.Office2010SilverTheme()
        Me.Windows7Theme1 = New Telerik.WinControls.Themes.Windows7Theme()
        Me.RadPageView1 = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage1 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.Sheet1_SAEBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSet1 = New Global.App.Forms.CarfuelDataSet1()
        Me.Sheet1_SAETableAdapter = New Global.FuelLog.Data.FuelLogTableAdapter()
        Me.TableAdapterManager = New Global.FuelLog.Data.LogTableAdapterManager()
        Me.Sheet1_TableBindingNavigator = New System.Windows.Forms.BindingNavigator(CType(Me._components, System.ComponentModel.IContainer))
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Sheet1_TableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.RadPageViewPage2 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.Sheet2_METBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSet2 = New Global.App.Forms.CarfuelDataSet1()
        Me.Sheet2_METTableAdapter = New Global.FuelLog.Data.FuelLogTableAdapter()
        Me.TableAdapterManager1 = New Global.FuelLog.Data.LogTableAdapterManager()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(CType(Me._components, System.ComponentModel.IContainer))
        Me.BindingNavigator2MoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2MovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2Separator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigator2PositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigator2CountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigator2Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigator2MoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2MoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigator2AddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2DeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2SaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1.SuspendLayout()
        Me.RadPageView1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThemesToolStripMenuItem, Me.BackupAndRestoreToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BreezeToolStripMenuItem, Me.DesertToolStripMenuItem, Me.Office2007BlueMenuItem, Me.Office2007SilverMenuItem, Me.Office2007BlackMenuItem, Me.Office2010BlueMenuItem, Me.Office2010SilverMenuItem, Me.Office2010BlackMenuItem, Me.Windows7MenuItem})
        Me.ThemesToolStripMenuItem.Text = "Themes"
        Me.BreezeToolStripMenuItem.Text = "Breeze"
        Me.DesertToolStripMenuItem.Text = "Desert"
        Me.Office2007BlueMenuItem.Text = "Office 2007 Blue"
        Me.Office2007SilverMenuItem.Text = "Office 2007 Silver"
        Me.Office2007BlackMenuItem.Text = "Office 2007 Black"
        Me.Office2010BlueMenuItem.Text = "Office 2010 Blue"
        Me.Office2010SilverMenuItem.Text = "Office 2010 Silver"
        Me.Office2010BlackMenuItem.Text = "Office 2010 Black"
        Me.Windows7MenuItem.Text = "Windows 7"
        '
        'BackupAndRestoreToolStripMenuItem
        '
        Me.BackupAndRestoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDataToolStripMenuItem, Me.RestoreDataToolStripMenuItem, Me.PackDatabasesToolStripMenuItem})
        Me.BackupAndRestoreToolStripMenuItem.Text = "Backup and Restore"
        Me.BackupDataToolStripMenuItem.Text = "Backup Data"
        Me.RestoreDataToolStripMenuItem.Text = "Restore Data"
        Me.PackDatabasesToolStripMenuItem.Text = "Pack Databases"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'RadPageView1
        '
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage1)
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage2)
        Me.RadPageView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView1.Name = "RadPageView1"
        '
        'RadPageViewPage1
        '
        Me.RadPageViewPage1.Controls.Add(Me.RadGridView1)
        Me.RadPageViewPage1.Controls.Add(Me.Sheet1_TableBindingNavigator)
        Me.RadPageViewPage1.Name = "RadPageViewPage1"
        Me.RadPageViewPage1.Text = "SAE"
        '
        'RadGridView1
        '
        Me.RadGridView1.DataSource = Me.Sheet1_SAEBindingSource
        Me.RadGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView1.Name = "RadGridView1"
        '
        'Sheet1_SAEBindingSource
        '
        Me.Sheet1_SAEBindingSource.DataMember = "CarFuel_tot"
        Me.Sheet1_SAEBindingSource.DataSource = Me.DataSet1
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.CarFuel_totTableAdapter = Me.Sheet1_SAETableAdapter
        '
        'Sheet1_TableBindingNavigator
        '
        Me.Sheet1_TableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Sheet1_TableBindingNavigator.BindingSource = Me.Sheet1_SAEBindingSource
        Me.Sheet1_TableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Sheet1_TableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Sheet1_TableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Sheet1_TableBindingNavigatorSaveItem})
        Me.Sheet1_TableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Sheet1_TableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Sheet1_TableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Sheet1_TableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Sheet1_TableBindingNavigator.Name = "Sheet1_TableBindingNavigator"
        Me.Sheet1_TableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.Sheet1_TableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'RadPageViewPage2
        '
        Me.RadPageViewPage2.Controls.Add(Me.RadGridView2)
        Me.RadPageViewPage2.Controls.Add(Me.BindingNavigator2)
        Me.RadPageViewPage2.Name = "RadPageViewPage2"
        Me.RadPageViewPage2.Text = "MET"
        '
        'RadGridView2
        '
        Me.RadGridView2.DataSource = Me.Sheet2_METBindingSource
        Me.RadGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView2.Name = "RadGridView2"
        '
        'Sheet2_METBindingSource
        '
        Me.Sheet2_METBindingSource.DataMember = "CarFuel_tot"
        Me.Sheet2_METBindingSource.DataSource = Me.DataSet2
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.CarFuel_totTableAdapter = Me.Sheet2_METTableAdapter
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.BindingNavigator2AddNewItem
        Me.BindingNavigator2.BindingSource = Me.Sheet2_METBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigator2CountItem
        Me.BindingNavigator2.DeleteItem = Me.BindingNavigator2DeleteItem
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigator2MoveFirstItem, Me.BindingNavigator2MovePreviousItem, Me.BindingNavigator2Separator, Me.BindingNavigator2PositionItem, Me.BindingNavigator2CountItem, Me.BindingNavigator2Separator1, Me.BindingNavigator2MoveNextItem, Me.BindingNavigator2MoveLastItem, Me.BindingNavigator2Separator2, Me.BindingNavigator2AddNewItem, Me.BindingNavigator2DeleteItem, Me.BindingNavigator2SaveItem})
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigator2MoveFirstItem
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigator2MoveLastItem
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigator2MoveNextItem
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigator2MovePreviousItem
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigator2PositionItem
        Me.BindingNavigator2MoveFirstItem.Text = "Move first"
        Me.BindingNavigator2MovePreviousItem.Text = "Move previous"
        Me.BindingNavigator2PositionItem.AutoSize = False
        Me.BindingNavigator2PositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigator2PositionItem.Text = "0"
        Me.BindingNavigator2CountItem.Text = "of {0}"
        Me.BindingNavigator2MoveNextItem.Text = "Move next"
        Me.BindingNavigator2MoveLastItem.Text = "Move last"
        Me.BindingNavigator2AddNewItem.Text = "Add new"
        Me.BindingNavigator2DeleteItem.Text = "Delete"
        Me.BindingNavigator2SaveItem.Text = "Save Data"
        '
        'ControlForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.RadPageView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "ControlForm"
        Me.Text = "Car Fuel Log"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.RadPageView1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataSet1 As Global.App.Forms.CarfuelDataSet1
    Friend WithEvents Sheet1_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sheet1_TableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sheet1_TableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataSet2 As Global.App.Forms.CarfuelDataSet1
    Friend WithEvents Sheet1_TableBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Sheet1_TableTableAdapter1 As Global.FuelLog.Data.FuelLogTableAdapter
    Friend WithEvents RecordNumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CarDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KMStartDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KMStopDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KMTotalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LitersFillupDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LP100KMDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MilesStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MilesStopDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MilesTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GallonsFillUpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MPGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sheet1_SAEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sheet1_SAETableAdapter As Global.FuelLog.Data.FuelLogTableAdapter
    Friend WithEvents TableAdapterManager As Global.FuelLog.Data.LogTableAdapterManager
    Friend WithEvents Sheet2_METBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sheet2_METTableAdapter As Global.FuelLog.Data.FuelLogTableAdapter
    Friend WithEvents TableAdapterManager1 As Global.FuelLog.Data.LogTableAdapterManager
    Friend WithEvents HelpDocumentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebSiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadPageView1 As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage1 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageViewPage2 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents BackupAndRestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackDatabasesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripProgressBar2 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator4 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton32 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton33 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton34 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton35 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox5 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton36 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton37 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton38 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton39 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton40 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton41 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton42 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator49 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripProgressBar4 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton43 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator52 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton44 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigator2AddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2CountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigator2DeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2MoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2MovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2Separator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator2PositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigator2Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator2MoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2MoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton25 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton26 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton27 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton28 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton29 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripProgressBar3 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton30 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton31 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2SaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton46 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BreezeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2007BlueMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2007SilverMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2007BlackMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2010BlueMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2010SilverMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2010BlackMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Windows7MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BreezeTheme1 As Telerik.WinControls.Themes.BreezeTheme
    Friend WithEvents RadThemeManager1 As Telerik.WinControls.RadThemeManager
    Friend WithEvents DesertTheme1 As Telerik.WinControls.Themes.DesertTheme
    Friend WithEvents Office2007BlackTheme1 As Telerik.WinControls.Themes.Office2007BlackTheme
    Friend WithEvents Office2007SilverTheme1 As Telerik.WinControls.Themes.Office2007SilverTheme
    Friend WithEvents Office2010BlackTheme1 As Telerik.WinControls.Themes.Office2010BlackTheme
    Friend WithEvents Office2010BlueTheme1 As Telerik.WinControls.Themes.Office2010BlueTheme
    Friend WithEvents Office2010SilverTheme1 As Telerik.WinControls.Themes.Office2010SilverTheme
    Friend WithEvents Windows7Theme1 As Telerik.WinControls.Themes.Windows7Theme
End Class
End Namespace
