<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits DevExpress.XtraBars.ToolbarForm.ToolbarForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.barManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.bar1 = New DevExpress.XtraBars.Bar()
        Me.OpenScopeButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ZoomBack = New DevExpress.XtraBars.BarButtonItem()
        Me.CursorButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.SincWindow = New DevExpress.XtraBars.BarButtonItem()
        Me.SyncBarItem = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.bar2 = New DevExpress.XtraBars.Bar()
        Me.FileSubItem = New DevExpress.XtraBars.BarSubItem()
        Me.FOpenButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CAllButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ExpButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.TileButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CascadeButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.HorizontalButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PrevButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.NextButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.RescButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CursButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ZBackButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.SyncButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.GridCheck = New DevExpress.XtraBars.BarCheckItem()
        Me.LegendCheck = New DevExpress.XtraBars.BarCheckItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.StatButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.FFTButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ShowPointsCheckItem = New DevExpress.XtraBars.BarCheckItem()
        Me.SavePNGButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.AboutButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.BarToolbarsListItem2 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.BarToolbarsListItem3 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.BarToolbarsListItem4 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RescaleButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLinkContainerItem1 = New DevExpress.XtraBars.BarLinkContainerItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.SntoPointsCheckItem = New DevExpress.XtraBars.BarCheckItem()
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarToggleSwitchItem2 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarEditItem5 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem6 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem7 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.OpenScopeDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Mainform_SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ToolbarFormManager1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.ToolbarFormControl1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormControl()
        Me.ToolbarFormManager2 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.BarDockControl5 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl6 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl7 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl8 = New DevExpress.XtraBars.BarDockControl()
        CType(Me.barManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barManager1
        '
        Me.barManager1.AllowCustomization = False
        Me.barManager1.AllowQuickCustomization = False
        Me.barManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.bar1, Me.bar2})
        Me.barManager1.DockControls.Add(Me.barDockControlTop)
        Me.barManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barManager1.DockControls.Add(Me.barDockControlRight)
        Me.barManager1.DockWindowTabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barManager1.Form = Me
        Me.barManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarToolbarsListItem1, Me.BarToolbarsListItem2, Me.BarToolbarsListItem3, Me.BarToolbarsListItem4, Me.OpenScopeButton, Me.BarButtonItem1, Me.BarEditItem1, Me.SkinBarSubItem1, Me.BarEditItem2, Me.BarButtonItem2, Me.RescaleButtonItem, Me.ZoomBack, Me.CursorButtonItem, Me.SincWindow, Me.BarSubItem1, Me.BarSubItem2, Me.FileSubItem, Me.FOpenButtonItem, Me.CAllButtonItem, Me.BarSubItem4, Me.BarButtonItem9, Me.BarLinkContainerItem1, Me.BarButtonItem10, Me.BarEditItem3, Me.BarEditItem4, Me.BarSubItem3, Me.BarSubItem5, Me.ExpButtonItem, Me.TileButtonItem, Me.CascadeButtonItem, Me.PrevButtonItem, Me.NextButtonItem, Me.RescButtonItem, Me.CursButtonItem, Me.ZBackButtonItem, Me.SyncButtonItem, Me.StatButtonItem, Me.FFTButtonItem, Me.SntoPointsCheckItem, Me.BarToggleSwitchItem1, Me.ShowPointsCheckItem, Me.SavePNGButtonItem, Me.AboutButtonItem, Me.BarToggleSwitchItem2, Me.BarEditItem5, Me.BarEditItem6, Me.GridCheck, Me.BarEditItem7, Me.LegendCheck, Me.HorizontalButtonItem, Me.BarCheckItem1, Me.SyncBarItem})
        Me.barManager1.MainMenu = Me.bar2
        Me.barManager1.MaxItemId = 59
        Me.barManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6, Me.RepositoryItemTextEdit7})
        '
        'bar1
        '
        Me.bar1.BarName = "Tools"
        Me.bar1.DockCol = 0
        Me.bar1.DockRow = 1
        Me.bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.OpenScopeButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ZoomBack, True), New DevExpress.XtraBars.LinkPersistInfo(Me.CursorButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.SincWindow), New DevExpress.XtraBars.LinkPersistInfo(Me.SyncBarItem)})
        Me.bar1.Offset = 1
        Me.bar1.OptionsBar.AllowQuickCustomization = False
        Me.bar1.OptionsBar.DrawDragBorder = False
        Me.bar1.Text = "Tools"
        '
        'OpenScopeButton
        '
        Me.OpenScopeButton.Caption = "Open Scope File"
        Me.OpenScopeButton.Id = 5
        Me.OpenScopeButton.ImageOptions.Image = My.Resources.Resources.icons8_apri_cartella_32
        Me.OpenScopeButton.ImageOptions.LargeImage = CType(resources.GetObject("OpenScopeButton.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.OpenScopeButton.Name = "OpenScopeButton"
        '
        'ZoomBack
        '
        Me.ZoomBack.Caption = "Zoom Out"
        Me.ZoomBack.Id = 13
        Me.ZoomBack.ImageOptions.Image = My.Resources.Resources.icons8_zoom_indietro_32
        Me.ZoomBack.Name = "ZoomBack"
        '
        'CursorButtonItem
        '
        Me.CursorButtonItem.Caption = "Cursors"
        Me.CursorButtonItem.Id = 14
        Me.CursorButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_citazione_32
        Me.CursorButtonItem.Name = "CursorButtonItem"
        '
        'SincWindow
        '
        Me.SincWindow.Caption = "Sincronize Windows"
        Me.SincWindow.Id = 15
        Me.SincWindow.ImageOptions.Image = My.Resources.Resources.Refresh_32
        Me.SincWindow.Name = "SincWindow"
        '
        'SyncBarItem
        '
        Me.SyncBarItem.Caption = "Sync all Windows"
        Me.SyncBarItem.Id = 58
        Me.SyncBarItem.Name = "SyncBarItem"
        '
        'bar2
        '
        Me.bar2.BarName = "Main menu"
        Me.bar2.DockCol = 0
        Me.bar2.DockRow = 0
        Me.bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FileSubItem), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5)})
        Me.bar2.OptionsBar.AllowQuickCustomization = False
        Me.bar2.OptionsBar.DrawDragBorder = False
        Me.bar2.OptionsBar.MultiLine = True
        Me.bar2.OptionsBar.UseWholeRow = True
        Me.bar2.Text = "Main menu"
        '
        'FileSubItem
        '
        Me.FileSubItem.Caption = "&File"
        Me.FileSubItem.Id = 22
        Me.FileSubItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FOpenButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.CAllButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ExpButtonItem, True)})
        Me.FileSubItem.Name = "FileSubItem"
        '
        'FOpenButtonItem
        '
        Me.FOpenButtonItem.Caption = "File Open"
        Me.FOpenButtonItem.Id = 23
        Me.FOpenButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_apri_cartella_16
        Me.FOpenButtonItem.ImageOptions.LargeImage = CType(resources.GetObject("FOpenButtonItem.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.FOpenButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys))
        Me.FOpenButtonItem.Name = "FOpenButtonItem"
        '
        'CAllButtonItem
        '
        Me.CAllButtonItem.Caption = "Close All"
        Me.CAllButtonItem.Id = 24
        Me.CAllButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_cartella_16
        Me.CAllButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys))
        Me.CAllButtonItem.Name = "CAllButtonItem"
        '
        'ExpButtonItem
        '
        Me.ExpButtonItem.Caption = "Export"
        Me.ExpButtonItem.Id = 33
        Me.ExpButtonItem.Name = "ExpButtonItem"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "&Window"
        Me.BarSubItem4.Id = 25
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TileButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.CascadeButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.HorizontalButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PrevButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.NextButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.RescButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.CursButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ZBackButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.SyncButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.GridCheck, True), New DevExpress.XtraBars.LinkPersistInfo(Me.LegendCheck)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'TileButtonItem
        '
        Me.TileButtonItem.Caption = "Tile"
        Me.TileButtonItem.Id = 34
        Me.TileButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_icone_molto_grandi_16
        Me.TileButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))
        Me.TileButtonItem.Name = "TileButtonItem"
        '
        'CascadeButtonItem
        '
        Me.CascadeButtonItem.Caption = "Cascade"
        Me.CascadeButtonItem.Id = 35
        Me.CascadeButtonItem.Name = "CascadeButtonItem"
        '
        'HorizontalButtonItem
        '
        Me.HorizontalButtonItem.Caption = "Tile Horizontal"
        Me.HorizontalButtonItem.Id = 56
        Me.HorizontalButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_menu_quadrato_2_16
        Me.HorizontalButtonItem.Name = "HorizontalButtonItem"
        '
        'PrevButtonItem
        '
        Me.PrevButtonItem.Caption = "Previous"
        Me.PrevButtonItem.Id = 36
        Me.PrevButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_pulsante_di_riavvolgimento_16
        Me.PrevButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Left Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys))
        Me.PrevButtonItem.Name = "PrevButtonItem"
        '
        'NextButtonItem
        '
        Me.NextButtonItem.Caption = "Next"
        Me.NextButtonItem.Id = 37
        Me.NextButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_avanti_veloce_16
        Me.NextButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Right Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys))
        Me.NextButtonItem.Name = "NextButtonItem"
        '
        'RescButtonItem
        '
        Me.RescButtonItem.Caption = "Rescale"
        Me.RescButtonItem.Id = 38
        Me.RescButtonItem.ImageOptions.Image = CType(resources.GetObject("RescButtonItem.ImageOptions.Image"), System.Drawing.Image)
        Me.RescButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys))
        Me.RescButtonItem.Name = "RescButtonItem"
        '
        'CursButtonItem
        '
        Me.CursButtonItem.Caption = "Cursors"
        Me.CursButtonItem.Id = 39
        Me.CursButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_citazione_16
        Me.CursButtonItem.Name = "CursButtonItem"
        '
        'ZBackButtonItem
        '
        Me.ZBackButtonItem.Caption = "Zoom Out"
        Me.ZBackButtonItem.Id = 40
        Me.ZBackButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_zoom_indietro_16
        Me.ZBackButtonItem.Name = "ZBackButtonItem"
        '
        'SyncButtonItem
        '
        Me.SyncButtonItem.Caption = "Sync"
        Me.SyncButtonItem.Id = 41
        Me.SyncButtonItem.ImageOptions.Image = My.Resources.Resources.icons8_17387_0_73139_aggiorna_32_frecce_16
        Me.SyncButtonItem.Name = "SyncButtonItem"
        '
        'GridCheck
        '
        Me.GridCheck.BindableChecked = True
        Me.GridCheck.Caption = "Show Grid"
        Me.GridCheck.Checked = True
        Me.GridCheck.Id = 53
        Me.GridCheck.Name = "GridCheck"
        '
        'LegendCheck
        '
        Me.LegendCheck.BindableChecked = True
        Me.LegendCheck.Caption = "Show Legend"
        Me.LegendCheck.Checked = True
        Me.LegendCheck.Id = 55
        Me.LegendCheck.Name = "LegendCheck"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "&Tools"
        Me.BarSubItem3.Id = 31
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.FFTButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowPointsCheckItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.SavePNGButtonItem)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'StatButtonItem
        '
        Me.StatButtonItem.Caption = "Statistics"
        Me.StatButtonItem.Id = 42
        Me.StatButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.StatButtonItem.Name = "StatButtonItem"
        '
        'FFTButtonItem
        '
        Me.FFTButtonItem.Caption = "FFT"
        Me.FFTButtonItem.Id = 43
        Me.FFTButtonItem.Name = "FFTButtonItem"
        '
        'ShowPointsCheckItem
        '
        Me.ShowPointsCheckItem.Caption = "Show Points"
        Me.ShowPointsCheckItem.Id = 46
        Me.ShowPointsCheckItem.Name = "ShowPointsCheckItem"
        '
        'SavePNGButtonItem
        '
        Me.SavePNGButtonItem.Caption = "Save PNG"
        Me.SavePNGButtonItem.Id = 47
        Me.SavePNGButtonItem.Name = "SavePNGButtonItem"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "&?"
        Me.BarSubItem5.Id = 32
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.AboutButtonItem)})
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'AboutButtonItem
        '
        Me.AboutButtonItem.Caption = "About"
        Me.AboutButtonItem.Id = 48
        Me.AboutButtonItem.Name = "AboutButtonItem"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 31)
        Me.barDockControlTop.Manager = Me.barManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1131, 66)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 600)
        Me.barDockControlBottom.Manager = Me.barManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1131, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 97)
        Me.barDockControlLeft.Manager = Me.barManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 503)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1131, 97)
        Me.barDockControlRight.Manager = Me.barManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 503)
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Caption = "&File"
        Me.BarToolbarsListItem1.Id = 1
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'BarToolbarsListItem2
        '
        Me.BarToolbarsListItem2.Caption = "Window"
        Me.BarToolbarsListItem2.Id = 2
        Me.BarToolbarsListItem2.Name = "BarToolbarsListItem2"
        '
        'BarToolbarsListItem3
        '
        Me.BarToolbarsListItem3.Caption = "Tools"
        Me.BarToolbarsListItem3.Id = 3
        Me.BarToolbarsListItem3.Name = "BarToolbarsListItem3"
        '
        'BarToolbarsListItem4
        '
        Me.BarToolbarsListItem4.Caption = "?"
        Me.BarToolbarsListItem4.Id = 4
        Me.BarToolbarsListItem4.Name = "BarToolbarsListItem4"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarButtonItem1.Caption = "|"
        Me.BarButtonItem1.Id = 7
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemTextEdit1
        Me.BarEditItem1.Id = 8
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Caption = "SkinBarSubItem1"
        Me.SkinBarSubItem1.Id = 9
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemTextEdit2
        Me.BarEditItem2.Id = 10
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "|"
        Me.BarButtonItem2.Id = 11
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RescaleButtonItem
        '
        Me.RescaleButtonItem.Caption = "Rescale"
        Me.RescaleButtonItem.Id = 12
        Me.RescaleButtonItem.ImageOptions.Image = CType(resources.GetObject("RescaleButtonItem.ImageOptions.Image"), System.Drawing.Image)
        Me.RescaleButtonItem.ImageOptions.LargeImage = CType(resources.GetObject("RescaleButtonItem.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RescaleButtonItem.Name = "RescaleButtonItem"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "File"
        Me.BarSubItem1.Id = 20
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarSubItem2.Id = 21
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "|"
        Me.BarButtonItem9.Id = 26
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarLinkContainerItem1
        '
        Me.BarLinkContainerItem1.Caption = "BarLinkContainerItem1"
        Me.BarLinkContainerItem1.Id = 27
        Me.BarLinkContainerItem1.Name = "BarLinkContainerItem1"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "|"
        Me.BarButtonItem10.Id = 28
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemTextEdit3
        Me.BarEditItem3.Id = 29
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Caption = "BarEditItem4"
        Me.BarEditItem4.Edit = Me.RepositoryItemTextEdit4
        Me.BarEditItem4.Id = 30
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'SntoPointsCheckItem
        '
        Me.SntoPointsCheckItem.Caption = "Snap to Points"
        Me.SntoPointsCheckItem.Enabled = False
        Me.SntoPointsCheckItem.Id = 44
        Me.SntoPointsCheckItem.Name = "SntoPointsCheckItem"
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "Show Points"
        Me.BarToggleSwitchItem1.Id = 45
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        '
        'BarToggleSwitchItem2
        '
        Me.BarToggleSwitchItem2.Caption = "BarToggleSwitchItem2"
        Me.BarToggleSwitchItem2.Id = 49
        Me.BarToggleSwitchItem2.Name = "BarToggleSwitchItem2"
        '
        'BarEditItem5
        '
        Me.BarEditItem5.Caption = "BarEditItem5"
        Me.BarEditItem5.Edit = Me.RepositoryItemTextEdit5
        Me.BarEditItem5.Id = 51
        Me.BarEditItem5.Name = "BarEditItem5"
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'BarEditItem6
        '
        Me.BarEditItem6.Caption = "BarEditItem6"
        Me.BarEditItem6.Edit = Me.RepositoryItemTextEdit6
        Me.BarEditItem6.Id = 52
        Me.BarEditItem6.Name = "BarEditItem6"
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'BarEditItem7
        '
        Me.BarEditItem7.Caption = "BarEditItem7"
        Me.BarEditItem7.Edit = Me.RepositoryItemTextEdit7
        Me.BarEditItem7.Id = 54
        Me.BarEditItem7.Name = "BarEditItem7"
        '
        'RepositoryItemTextEdit7
        '
        Me.RepositoryItemTextEdit7.AutoHeight = False
        Me.RepositoryItemTextEdit7.Name = "RepositoryItemTextEdit7"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Sync all Windows"
        Me.BarCheckItem1.Id = 57
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 5"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 2
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar4.Text = "Custom 5"
        '
        'OpenScopeDialog
        '
        Me.OpenScopeDialog.FileName = "OpenScopeDialog"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'ToolbarFormManager1
        '
        Me.ToolbarFormManager1.DockControls.Add(Me.BarDockControl1)
        Me.ToolbarFormManager1.DockControls.Add(Me.BarDockControl2)
        Me.ToolbarFormManager1.DockControls.Add(Me.BarDockControl3)
        Me.ToolbarFormManager1.DockControls.Add(Me.BarDockControl4)
        Me.ToolbarFormManager1.Form = Me
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 31)
        Me.BarDockControl1.Manager = Me.ToolbarFormManager1
        Me.BarDockControl1.Size = New System.Drawing.Size(1131, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 600)
        Me.BarDockControl2.Manager = Me.ToolbarFormManager1
        Me.BarDockControl2.Size = New System.Drawing.Size(1131, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 31)
        Me.BarDockControl3.Manager = Me.ToolbarFormManager1
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 569)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1131, 31)
        Me.BarDockControl4.Manager = Me.ToolbarFormManager1
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 569)
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 97)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1131, 0)
        Me.FluentDesignFormControl1.TabIndex = 15
        Me.FluentDesignFormControl1.TabStop = False
        '
        'ToolbarFormControl1
        '
        Me.ToolbarFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.ToolbarFormControl1.Manager = Me.ToolbarFormManager2
        Me.ToolbarFormControl1.Name = "ToolbarFormControl1"
        Me.ToolbarFormControl1.Size = New System.Drawing.Size(1131, 31)
        Me.ToolbarFormControl1.TabIndex = 23
        Me.ToolbarFormControl1.TabStop = False
        Me.ToolbarFormControl1.ToolbarForm = Me
        '
        'ToolbarFormManager2
        '
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl5)
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl6)
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl7)
        Me.ToolbarFormManager2.DockControls.Add(Me.BarDockControl8)
        Me.ToolbarFormManager2.Form = Me
        '
        'BarDockControl5
        '
        Me.BarDockControl5.CausesValidation = False
        Me.BarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl5.Location = New System.Drawing.Point(0, 31)
        Me.BarDockControl5.Manager = Me.ToolbarFormManager2
        Me.BarDockControl5.Size = New System.Drawing.Size(1131, 0)
        '
        'BarDockControl6
        '
        Me.BarDockControl6.CausesValidation = False
        Me.BarDockControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl6.Location = New System.Drawing.Point(0, 600)
        Me.BarDockControl6.Manager = Me.ToolbarFormManager2
        Me.BarDockControl6.Size = New System.Drawing.Size(1131, 0)
        '
        'BarDockControl7
        '
        Me.BarDockControl7.CausesValidation = False
        Me.BarDockControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl7.Location = New System.Drawing.Point(0, 31)
        Me.BarDockControl7.Manager = Me.ToolbarFormManager2
        Me.BarDockControl7.Size = New System.Drawing.Size(0, 569)
        '
        'BarDockControl8
        '
        Me.BarDockControl8.CausesValidation = False
        Me.BarDockControl8.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl8.Location = New System.Drawing.Point(1131, 31)
        Me.BarDockControl8.Manager = Me.ToolbarFormManager2
        Me.BarDockControl8.Size = New System.Drawing.Size(0, 569)
        '
        'MainForm
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1131, 600)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl7)
        Me.Controls.Add(Me.BarDockControl8)
        Me.Controls.Add(Me.BarDockControl6)
        Me.Controls.Add(Me.BarDockControl5)
        Me.Controls.Add(Me.ToolbarFormControl1)
        Me.IconOptions.Image = My.Resources.Resources.C_128
        Me.IsMdiContainer = True
        Me.Name = "MainForm"
        Me.Text = "DevEx Scope - V. A.0.3b"
        Me.ToolbarFormControl = Me.ToolbarFormControl1
        CType(Me.barManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend barManager1 As DevExpress.XtraBars.BarManager
    Friend bar1 As DevExpress.XtraBars.Bar
    Friend bar2 As DevExpress.XtraBars.Bar
    Friend barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents OpenScopeButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToolbarsListItem1 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents BarToolbarsListItem2 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents BarToolbarsListItem3 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents BarToolbarsListItem4 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents RescaleButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ZoomBack As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CursorButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SincWindow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents FileSubItem As DevExpress.XtraBars.BarSubItem
    Friend WithEvents FOpenButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CAllButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarLinkContainerItem1 As DevExpress.XtraBars.BarLinkContainerItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ExpButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TileButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CascadeButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrevButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NextButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RescButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CursButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ZBackButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SyncButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FFTButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SntoPointsCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ShowPointsCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents SavePNGButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AboutButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents OpenScopeDialog As OpenFileDialog
    Friend WithEvents BarToggleSwitchItem2 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents Mainform_SaveFile As SaveFileDialog
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ToolbarFormManager1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ToolbarFormControl1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormControl
    Friend WithEvents ToolbarFormManager2 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents BarDockControl5 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl6 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl7 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl8 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridCheck As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarEditItem5 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarEditItem6 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LegendCheck As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarEditItem7 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents HorizontalButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents SyncBarItem As DevExpress.XtraBars.BarToggleSwitchItem
End Class
