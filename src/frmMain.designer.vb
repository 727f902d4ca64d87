<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Exist1", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Exist2", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size1", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size2", 3)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date1", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date2", 5)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 6)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Exist1", 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Exist2", 1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size1", 2)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size2", 3)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date1", 4)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date2", 5)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 6)
        Dim ColScrollRegion1 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(298)
        Dim ColScrollRegion2 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(298)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblPath1 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblPath2 = New System.Windows.Forms.Label()
        Me.lst2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.lst1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tsCenter = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.menuAnalyze = New System.Windows.Forms.ToolStripDropDownButton()
        Me.menuRootFolderOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuIncludeSubfolders = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdAnalyze = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblViewMode = New System.Windows.Forms.ToolStripLabel()
        Me.menuViewMode = New System.Windows.Forms.ToolStripDropDownButton()
        Me.vmSynchronize = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmCloneFolder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmCloneFolder2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmNewFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmNewerFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmOlderFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmLargerFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmSmallerFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdClone1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdClone2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendLeft = New System.Windows.Forms.ToolStripButton()
        Me.cmdSynch = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendRight = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendSelLeft = New System.Windows.Forms.ToolStripButton()
        Me.cmdSynchSel = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendSelRight = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.lblTotalMatches = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdHelp = New System.Windows.Forms.ToolStripButton()
        Me.cmdAbout = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tsFolder2 = New System.Windows.Forms.ToolStrip()
        Me.cmdSelectFolder2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblTotal2 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteAll2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblSelected2 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteSelected2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdRemove2 = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tsFolder1 = New System.Windows.Forms.ToolStrip()
        Me.cmdSelectFolder1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblTotal1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteAll1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblSelected1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteSelected1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdRemove1 = New System.Windows.Forms.ToolStripButton()
        Me.panelProgress = New System.Windows.Forms.Panel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.cmdCancelProgress = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.lst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        Me.tsCenter.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tsFolder2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tsFolder1.SuspendLayout()
        Me.panelProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPath1
        '
        Me.lblPath1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPath1.BackColor = System.Drawing.SystemColors.Control
        Me.lblPath1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPath1.Location = New System.Drawing.Point(0, 0)
        Me.lblPath1.Name = "lblPath1"
        Me.lblPath1.Size = New System.Drawing.Size(298, 38)
        Me.lblPath1.TabIndex = 3
        Me.lblPath1.UseMnemonic = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'FolderBrowserDialog2
        '
        Me.FolderBrowserDialog2.ShowNewFolderButton = False
        '
        'lblPath2
        '
        Me.lblPath2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPath2.BackColor = System.Drawing.SystemColors.Control
        Me.lblPath2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPath2.Location = New System.Drawing.Point(0, 0)
        Me.lblPath2.Name = "lblPath2"
        Me.lblPath2.Size = New System.Drawing.Size(298, 38)
        Me.lblPath2.TabIndex = 3
        Me.lblPath2.UseMnemonic = False
        '
        'lst2
        '
        Me.lst2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lst2.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.lst2.DisplayLayout.Appearance = Appearance1
        Me.lst2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.DataType = GetType(Boolean)
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 17
        UltraGridColumn2.DataType = GetType(Boolean)
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 22
        UltraGridColumn3.DataType = GetType(Long)
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 32
        UltraGridColumn4.DataType = GetType(Long)
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 52
        UltraGridColumn5.DataType = GetType(Date)
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 83
        UltraGridColumn6.DataType = GetType(Date)
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 185
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Width = 298
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.lst2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lst2.DisplayLayout.GroupByBox.Hidden = True
        Me.lst2.DisplayLayout.MaxRowScrollRegions = 1
        Me.lst2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lst2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.lst2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lst2.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.lst2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lst2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 8.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lst2.DisplayLayout.Override.HeaderAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lst2.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.lst2.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lst2.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.lst2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.lst2.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Me.lst2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        Me.lst2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.lst2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lst2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lst2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lst2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst2.Location = New System.Drawing.Point(-1, 59)
        Me.lst2.Name = "lst2"
        Me.lst2.Size = New System.Drawing.Size(300, 421)
        Me.lst2.TabIndex = 57
        '
        'lst1
        '
        Me.lst1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.BackColor = System.Drawing.Color.White
        Me.lst1.DisplayLayout.Appearance = Appearance8
        Me.lst1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn8.DataType = GetType(Boolean)
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 17
        UltraGridColumn9.DataType = GetType(Boolean)
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 24
        UltraGridColumn10.DataType = GetType(Long)
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 34
        UltraGridColumn11.DataType = GetType(Long)
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 54
        UltraGridColumn12.DataType = GetType(Date)
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 90
        UltraGridColumn13.DataType = GetType(Date)
        UltraGridColumn13.Header.VisiblePosition = 6
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 187
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn14.Width = 298
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.lst1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion1)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion2)
        Me.lst1.DisplayLayout.GroupByBox.Hidden = True
        Me.lst1.DisplayLayout.MaxRowScrollRegions = 1
        Me.lst1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lst1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.lst1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.lst1.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Me.lst1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lst1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Appearance10.ForeColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lst1.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lst1.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.lst1.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lst1.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Me.lst1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.lst1.DisplayLayout.Override.SelectedRowAppearance = Appearance14
        Me.lst1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        Me.lst1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.lst1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lst1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lst1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lst1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst1.Location = New System.Drawing.Point(-1, 59)
        Me.lst1.Name = "lst1"
        Me.lst1.Size = New System.Drawing.Size(300, 421)
        Me.lst1.TabIndex = 56
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.BackColor = System.Drawing.SystemColors.Control
        Me.tlpMain.ColumnCount = 3
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.Controls.Add(Me.tsCenter, 1, 0)
        Me.tlpMain.Controls.Add(Me.Panel2, 2, 0)
        Me.tlpMain.Controls.Add(Me.Panel1, 0, 0)
        Me.tlpMain.Location = New System.Drawing.Point(0, -1)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 1
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Size = New System.Drawing.Size(708, 484)
        Me.tlpMain.TabIndex = 62
        '
        'tsCenter
        '
        Me.tsCenter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tsCenter.AutoSize = False
        Me.tsCenter.Dock = System.Windows.Forms.DockStyle.None
        Me.tsCenter.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsCenter.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripLabel2, Me.menuAnalyze, Me.ToolStripLabel4, Me.ToolStripSeparator9, Me.lblViewMode, Me.menuViewMode, Me.ToolStripSeparator1, Me.ToolStripLabel5, Me.cmdClone1, Me.cmdClone2, Me.cmdSendLeft, Me.cmdSynch, Me.cmdSendRight, Me.cmdSendSelLeft, Me.cmdSynchSel, Me.cmdSendSelRight, Me.ToolStripSeparator7, Me.ToolStripLabel3, Me.lblTotalMatches, Me.ToolStripSeparator2, Me.cmdHelp, Me.cmdAbout})
        Me.tsCenter.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsCenter.Location = New System.Drawing.Point(304, 0)
        Me.tsCenter.Name = "tsCenter"
        Me.tsCenter.Padding = New System.Windows.Forms.Padding(0)
        Me.tsCenter.Size = New System.Drawing.Size(100, 484)
        Me.tsCenter.TabIndex = 0
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(99, 0)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(99, 15)
        Me.ToolStripLabel2.Text = "."
        '
        'menuAnalyze
        '
        Me.menuAnalyze.AutoToolTip = False
        Me.menuAnalyze.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuRootFolderOnly, Me.menuIncludeSubfolders, Me.ToolStripSeparator10, Me.cmdAnalyze})
        Me.menuAnalyze.Image = CType(resources.GetObject("menuAnalyze.Image"), System.Drawing.Image)
        Me.menuAnalyze.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuAnalyze.ImageTransparentColor = System.Drawing.Color.Black
        Me.menuAnalyze.Name = "menuAnalyze"
        Me.menuAnalyze.Size = New System.Drawing.Size(99, 35)
        Me.menuAnalyze.Text = "Analyze"
        Me.menuAnalyze.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menuRootFolderOnly
        '
        Me.menuRootFolderOnly.Checked = True
        Me.menuRootFolderOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.menuRootFolderOnly.Image = CType(resources.GetObject("menuRootFolderOnly.Image"), System.Drawing.Image)
        Me.menuRootFolderOnly.ImageTransparentColor = System.Drawing.Color.Black
        Me.menuRootFolderOnly.Name = "menuRootFolderOnly"
        Me.menuRootFolderOnly.Size = New System.Drawing.Size(177, 22)
        Me.menuRootFolderOnly.Text = "Root Folder Only"
        '
        'menuIncludeSubfolders
        '
        Me.menuIncludeSubfolders.Image = CType(resources.GetObject("menuIncludeSubfolders.Image"), System.Drawing.Image)
        Me.menuIncludeSubfolders.ImageTransparentColor = System.Drawing.Color.Black
        Me.menuIncludeSubfolders.Name = "menuIncludeSubfolders"
        Me.menuIncludeSubfolders.Size = New System.Drawing.Size(177, 22)
        Me.menuIncludeSubfolders.Text = "Include Sub Folders"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(174, 6)
        '
        'cmdAnalyze
        '
        Me.cmdAnalyze.AutoToolTip = False
        Me.cmdAnalyze.Image = CType(resources.GetObject("cmdAnalyze.Image"), System.Drawing.Image)
        Me.cmdAnalyze.ImageTransparentColor = System.Drawing.Color.Black
        Me.cmdAnalyze.Name = "cmdAnalyze"
        Me.cmdAnalyze.Size = New System.Drawing.Size(68, 20)
        Me.cmdAnalyze.Text = "Analyze"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel4.ForeColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(99, 15)
        Me.ToolStripLabel4.Text = "."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(99, 6)
        '
        'lblViewMode
        '
        Me.lblViewMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblViewMode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblViewMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblViewMode.ForeColor = System.Drawing.Color.DarkGray
        Me.lblViewMode.Image = CType(resources.GetObject("lblViewMode.Image"), System.Drawing.Image)
        Me.lblViewMode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lblViewMode.Name = "lblViewMode"
        Me.lblViewMode.Size = New System.Drawing.Size(99, 13)
        Me.lblViewMode.Text = "View/Mode"
        '
        'menuViewMode
        '
        Me.menuViewMode.AutoToolTip = False
        Me.menuViewMode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vmSynchronize, Me.vmCloneFolder1, Me.vmCloneFolder2, Me.vmNewFiles, Me.vmNewerFiles, Me.vmOlderFiles, Me.vmLargerFiles, Me.vmSmallerFiles})
        Me.menuViewMode.Image = CType(resources.GetObject("menuViewMode.Image"), System.Drawing.Image)
        Me.menuViewMode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuViewMode.Name = "menuViewMode"
        Me.menuViewMode.Size = New System.Drawing.Size(99, 20)
        Me.menuViewMode.Text = "Synchronize"
        '
        'vmSynchronize
        '
        Me.vmSynchronize.Image = CType(resources.GetObject("vmSynchronize.Image"), System.Drawing.Image)
        Me.vmSynchronize.Name = "vmSynchronize"
        Me.vmSynchronize.Size = New System.Drawing.Size(139, 22)
        Me.vmSynchronize.Text = "Synchronize"
        '
        'vmCloneFolder1
        '
        Me.vmCloneFolder1.Image = CType(resources.GetObject("vmCloneFolder1.Image"), System.Drawing.Image)
        Me.vmCloneFolder1.Name = "vmCloneFolder1"
        Me.vmCloneFolder1.Size = New System.Drawing.Size(139, 22)
        Me.vmCloneFolder1.Text = "Clone Fldr 1"
        '
        'vmCloneFolder2
        '
        Me.vmCloneFolder2.Image = CType(resources.GetObject("vmCloneFolder2.Image"), System.Drawing.Image)
        Me.vmCloneFolder2.Name = "vmCloneFolder2"
        Me.vmCloneFolder2.Size = New System.Drawing.Size(139, 22)
        Me.vmCloneFolder2.Text = "Clone Fldr 2"
        '
        'vmNewFiles
        '
        Me.vmNewFiles.Image = CType(resources.GetObject("vmNewFiles.Image"), System.Drawing.Image)
        Me.vmNewFiles.ImageTransparentColor = System.Drawing.Color.Black
        Me.vmNewFiles.Name = "vmNewFiles"
        Me.vmNewFiles.Size = New System.Drawing.Size(139, 22)
        Me.vmNewFiles.Text = "New Files"
        '
        'vmNewerFiles
        '
        Me.vmNewerFiles.Image = CType(resources.GetObject("vmNewerFiles.Image"), System.Drawing.Image)
        Me.vmNewerFiles.Name = "vmNewerFiles"
        Me.vmNewerFiles.Size = New System.Drawing.Size(139, 22)
        Me.vmNewerFiles.Text = "Newer Files"
        '
        'vmOlderFiles
        '
        Me.vmOlderFiles.Image = CType(resources.GetObject("vmOlderFiles.Image"), System.Drawing.Image)
        Me.vmOlderFiles.ImageTransparentColor = System.Drawing.Color.White
        Me.vmOlderFiles.Name = "vmOlderFiles"
        Me.vmOlderFiles.Size = New System.Drawing.Size(139, 22)
        Me.vmOlderFiles.Text = "Older Files"
        '
        'vmLargerFiles
        '
        Me.vmLargerFiles.Image = CType(resources.GetObject("vmLargerFiles.Image"), System.Drawing.Image)
        Me.vmLargerFiles.ImageTransparentColor = System.Drawing.Color.Black
        Me.vmLargerFiles.Name = "vmLargerFiles"
        Me.vmLargerFiles.Size = New System.Drawing.Size(139, 22)
        Me.vmLargerFiles.Text = "Larger Files"
        '
        'vmSmallerFiles
        '
        Me.vmSmallerFiles.Image = CType(resources.GetObject("vmSmallerFiles.Image"), System.Drawing.Image)
        Me.vmSmallerFiles.ImageTransparentColor = System.Drawing.Color.Black
        Me.vmSmallerFiles.Name = "vmSmallerFiles"
        Me.vmSmallerFiles.Size = New System.Drawing.Size(139, 22)
        Me.vmSmallerFiles.Text = "Smaller Files"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(99, 6)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel5.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(99, 13)
        Me.ToolStripLabel5.Text = "Action"
        '
        'cmdClone1
        '
        Me.cmdClone1.Image = CType(resources.GetObject("cmdClone1.Image"), System.Drawing.Image)
        Me.cmdClone1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClone1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClone1.Name = "cmdClone1"
        Me.cmdClone1.Size = New System.Drawing.Size(99, 20)
        Me.cmdClone1.Text = ">"
        Me.cmdClone1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClone1.ToolTipText = "Clone Folder 1"
        '
        'cmdClone2
        '
        Me.cmdClone2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdClone2.Image = CType(resources.GetObject("cmdClone2.Image"), System.Drawing.Image)
        Me.cmdClone2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClone2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClone2.Name = "cmdClone2"
        Me.cmdClone2.Size = New System.Drawing.Size(99, 20)
        Me.cmdClone2.Text = "<"
        Me.cmdClone2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClone2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdClone2.ToolTipText = "Clone Folder 2"
        '
        'cmdSendLeft
        '
        Me.cmdSendLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendLeft.Image = CType(resources.GetObject("cmdSendLeft.Image"), System.Drawing.Image)
        Me.cmdSendLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSendLeft.Name = "cmdSendLeft"
        Me.cmdSendLeft.Size = New System.Drawing.Size(99, 20)
        Me.cmdSendLeft.ToolTipText = "Copy All Listed Files from Folder 2 to Folder 1"
        '
        'cmdSynch
        '
        Me.cmdSynch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSynch.Image = CType(resources.GetObject("cmdSynch.Image"), System.Drawing.Image)
        Me.cmdSynch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSynch.Name = "cmdSynch"
        Me.cmdSynch.Size = New System.Drawing.Size(99, 20)
        Me.cmdSynch.Text = "ToolStripButton5"
        Me.cmdSynch.ToolTipText = "Synchronize All Listed Files in Both Folders"
        '
        'cmdSendRight
        '
        Me.cmdSendRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendRight.Image = CType(resources.GetObject("cmdSendRight.Image"), System.Drawing.Image)
        Me.cmdSendRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSendRight.Name = "cmdSendRight"
        Me.cmdSendRight.Size = New System.Drawing.Size(99, 20)
        Me.cmdSendRight.Text = "ToolStripButton6"
        Me.cmdSendRight.ToolTipText = "Copy All Listed Files from Folder 1 to Folder 2"
        '
        'cmdSendSelLeft
        '
        Me.cmdSendSelLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendSelLeft.Image = CType(resources.GetObject("cmdSendSelLeft.Image"), System.Drawing.Image)
        Me.cmdSendSelLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSendSelLeft.Name = "cmdSendSelLeft"
        Me.cmdSendSelLeft.Size = New System.Drawing.Size(99, 20)
        Me.cmdSendSelLeft.Text = "ToolStripButton17"
        Me.cmdSendSelLeft.ToolTipText = "Copy Folder 2's Selected Files to Folder 1"
        Me.cmdSendSelLeft.Visible = False
        '
        'cmdSynchSel
        '
        Me.cmdSynchSel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSynchSel.Image = CType(resources.GetObject("cmdSynchSel.Image"), System.Drawing.Image)
        Me.cmdSynchSel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSynchSel.Name = "cmdSynchSel"
        Me.cmdSynchSel.Size = New System.Drawing.Size(99, 20)
        Me.cmdSynchSel.Text = "ToolStripButton18"
        Me.cmdSynchSel.ToolTipText = "Synchronize Selected Files in Both Folders"
        Me.cmdSynchSel.Visible = False
        '
        'cmdSendSelRight
        '
        Me.cmdSendSelRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendSelRight.Image = CType(resources.GetObject("cmdSendSelRight.Image"), System.Drawing.Image)
        Me.cmdSendSelRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSendSelRight.Name = "cmdSendSelRight"
        Me.cmdSendSelRight.Size = New System.Drawing.Size(99, 20)
        Me.cmdSendSelRight.Text = "ToolStripButton19"
        Me.cmdSendSelRight.ToolTipText = "Copy Folder 1's Selected Files to Folder 2"
        Me.cmdSendSelRight.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(99, 6)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel3.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(99, 13)
        Me.ToolStripLabel3.Text = "Files in Synch"
        '
        'lblTotalMatches
        '
        Me.lblTotalMatches.AutoToolTip = True
        Me.lblTotalMatches.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotalMatches.ForeColor = System.Drawing.Color.Blue
        Me.lblTotalMatches.Name = "lblTotalMatches"
        Me.lblTotalMatches.Size = New System.Drawing.Size(99, 13)
        Me.lblTotalMatches.Text = "0"
        Me.lblTotalMatches.ToolTipText = "Total number of files that both folders have exactly matched files in common"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(99, 6)
        '
        'cmdHelp
        '
        Me.cmdHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(99, 20)
        Me.cmdHelp.Text = "ToolStripButton8"
        Me.cmdHelp.ToolTipText = "Help"
        '
        'cmdAbout
        '
        Me.cmdAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdAbout.Image = CType(resources.GetObject("cmdAbout.Image"), System.Drawing.Image)
        Me.cmdAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(99, 20)
        Me.cmdAbout.Text = "ToolStripButton9"
        Me.cmdAbout.ToolTipText = "About"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.lblPath2)
        Me.Panel2.Controls.Add(Me.tsFolder2)
        Me.Panel2.Controls.Add(Me.lst2)
        Me.Panel2.Location = New System.Drawing.Point(407, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(298, 478)
        Me.Panel2.TabIndex = 2
        '
        'tsFolder2
        '
        Me.tsFolder2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tsFolder2.AutoSize = False
        Me.tsFolder2.BackColor = System.Drawing.SystemColors.Control
        Me.tsFolder2.Dock = System.Windows.Forms.DockStyle.None
        Me.tsFolder2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFolder2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSelectFolder2, Me.ToolStripSeparator11, Me.lblTotal2, Me.cmdDeleteAll2, Me.ToolStripSeparator6, Me.lblSelected2, Me.cmdDeleteSelected2, Me.cmdRemove2})
        Me.tsFolder2.Location = New System.Drawing.Point(0, 37)
        Me.tsFolder2.Name = "tsFolder2"
        Me.tsFolder2.Size = New System.Drawing.Size(299, 25)
        Me.tsFolder2.TabIndex = 59
        Me.tsFolder2.Text = "ToolStrip4"
        '
        'cmdSelectFolder2
        '
        Me.cmdSelectFolder2.Image = CType(resources.GetObject("cmdSelectFolder2.Image"), System.Drawing.Image)
        Me.cmdSelectFolder2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSelectFolder2.Name = "cmdSelectFolder2"
        Me.cmdSelectFolder2.Size = New System.Drawing.Size(69, 22)
        Me.cmdSelectFolder2.Text = "Folder 2"
        Me.cmdSelectFolder2.ToolTipText = "Select Folder 2"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'lblTotal2
        '
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.Size = New System.Drawing.Size(46, 22)
        Me.lblTotal2.Text = "Total: 0"
        '
        'cmdDeleteAll2
        '
        Me.cmdDeleteAll2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteAll2.Image = CType(resources.GetObject("cmdDeleteAll2.Image"), System.Drawing.Image)
        Me.cmdDeleteAll2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteAll2.Name = "cmdDeleteAll2"
        Me.cmdDeleteAll2.Size = New System.Drawing.Size(23, 22)
        Me.cmdDeleteAll2.ToolTipText = "Delete All Files in List"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'lblSelected2
        '
        Me.lblSelected2.Name = "lblSelected2"
        Me.lblSelected2.Size = New System.Drawing.Size(63, 22)
        Me.lblSelected2.Text = "Selected: 0"
        '
        'cmdDeleteSelected2
        '
        Me.cmdDeleteSelected2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteSelected2.Image = CType(resources.GetObject("cmdDeleteSelected2.Image"), System.Drawing.Image)
        Me.cmdDeleteSelected2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteSelected2.Name = "cmdDeleteSelected2"
        Me.cmdDeleteSelected2.Size = New System.Drawing.Size(23, 22)
        Me.cmdDeleteSelected2.Text = "ToolStripButton13"
        Me.cmdDeleteSelected2.ToolTipText = "Delete Selected File(s)"
        '
        'cmdRemove2
        '
        Me.cmdRemove2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdRemove2.Image = CType(resources.GetObject("cmdRemove2.Image"), System.Drawing.Image)
        Me.cmdRemove2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdRemove2.Name = "cmdRemove2"
        Me.cmdRemove2.Size = New System.Drawing.Size(23, 22)
        Me.cmdRemove2.ToolTipText = "Remove Selected File(s) from List (without deleting)"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.lblPath1)
        Me.Panel1.Controls.Add(Me.tsFolder1)
        Me.Panel1.Controls.Add(Me.lst1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 478)
        Me.Panel1.TabIndex = 1
        '
        'tsFolder1
        '
        Me.tsFolder1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tsFolder1.AutoSize = False
        Me.tsFolder1.BackColor = System.Drawing.SystemColors.Control
        Me.tsFolder1.Dock = System.Windows.Forms.DockStyle.None
        Me.tsFolder1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFolder1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSelectFolder1, Me.ToolStripSeparator12, Me.lblTotal1, Me.cmdDeleteAll1, Me.ToolStripSeparator4, Me.lblSelected1, Me.cmdDeleteSelected1, Me.cmdRemove1})
        Me.tsFolder1.Location = New System.Drawing.Point(0, 37)
        Me.tsFolder1.Name = "tsFolder1"
        Me.tsFolder1.Size = New System.Drawing.Size(298, 25)
        Me.tsFolder1.TabIndex = 60
        Me.tsFolder1.Text = "ToolStrip3"
        '
        'cmdSelectFolder1
        '
        Me.cmdSelectFolder1.Image = CType(resources.GetObject("cmdSelectFolder1.Image"), System.Drawing.Image)
        Me.cmdSelectFolder1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSelectFolder1.Name = "cmdSelectFolder1"
        Me.cmdSelectFolder1.Size = New System.Drawing.Size(69, 22)
        Me.cmdSelectFolder1.Text = "Folder 1"
        Me.cmdSelectFolder1.ToolTipText = "Select Folder 1"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'lblTotal1
        '
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(46, 22)
        Me.lblTotal1.Text = "Total: 0"
        '
        'cmdDeleteAll1
        '
        Me.cmdDeleteAll1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteAll1.Image = CType(resources.GetObject("cmdDeleteAll1.Image"), System.Drawing.Image)
        Me.cmdDeleteAll1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteAll1.Name = "cmdDeleteAll1"
        Me.cmdDeleteAll1.Size = New System.Drawing.Size(23, 22)
        Me.cmdDeleteAll1.ToolTipText = "Delete All Files in List"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'lblSelected1
        '
        Me.lblSelected1.Name = "lblSelected1"
        Me.lblSelected1.Size = New System.Drawing.Size(63, 22)
        Me.lblSelected1.Text = "Selected: 0"
        '
        'cmdDeleteSelected1
        '
        Me.cmdDeleteSelected1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteSelected1.Image = CType(resources.GetObject("cmdDeleteSelected1.Image"), System.Drawing.Image)
        Me.cmdDeleteSelected1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteSelected1.Name = "cmdDeleteSelected1"
        Me.cmdDeleteSelected1.Size = New System.Drawing.Size(23, 22)
        Me.cmdDeleteSelected1.ToolTipText = "Delete Selected File(s)"
        '
        'cmdRemove1
        '
        Me.cmdRemove1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdRemove1.Image = CType(resources.GetObject("cmdRemove1.Image"), System.Drawing.Image)
        Me.cmdRemove1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdRemove1.Name = "cmdRemove1"
        Me.cmdRemove1.Size = New System.Drawing.Size(23, 22)
        Me.cmdRemove1.ToolTipText = "Remove Selected File(s) from List (without deleting)"
        '
        'panelProgress
        '
        Me.panelProgress.BackColor = System.Drawing.Color.White
        Me.panelProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelProgress.Controls.Add(Me.UltraLabel1)
        Me.panelProgress.Controls.Add(Me.lbl2)
        Me.panelProgress.Controls.Add(Me.lblMessage)
        Me.panelProgress.Controls.Add(Me.cmdCancelProgress)
        Me.panelProgress.Controls.Add(Me.ProgressBar1)
        Me.panelProgress.Location = New System.Drawing.Point(279, 300)
        Me.panelProgress.Name = "panelProgress"
        Me.panelProgress.Size = New System.Drawing.Size(416, 170)
        Me.panelProgress.TabIndex = 63
        Me.panelProgress.Visible = False
        '
        'UltraLabel1
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(159, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance15
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(414, 23)
        Me.UltraLabel1.TabIndex = 8
        Me.UltraLabel1.Text = " Working..."
        '
        'lbl2
        '
        Me.lbl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl2.Location = New System.Drawing.Point(15, 50)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(385, 52)
        Me.lbl2.TabIndex = 7
        Me.lbl2.UseMnemonic = False
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(16, 26)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(382, 24)
        Me.lblMessage.TabIndex = 6
        Me.lblMessage.Text = "lblMessage"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMessage.UseMnemonic = False
        '
        'cmdCancelProgress
        '
        Me.cmdCancelProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelProgress.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCancelProgress.Location = New System.Drawing.Point(158, 132)
        Me.cmdCancelProgress.Name = "cmdCancelProgress"
        Me.cmdCancelProgress.Size = New System.Drawing.Size(98, 24)
        Me.cmdCancelProgress.TabIndex = 5
        Me.cmdCancelProgress.Text = "&Cancel"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 105)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(385, 21)
        Me.ProgressBar1.TabIndex = 4
        '
        'frmMain
        '
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(708, 482)
        Me.Controls.Add(Me.panelProgress)
        Me.Controls.Add(Me.tlpMain)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(640, 450)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File Synchronizer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.lst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.tsCenter.ResumeLayout(False)
        Me.tsCenter.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.tsFolder2.ResumeLayout(False)
        Me.tsFolder2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tsFolder1.ResumeLayout(False)
        Me.tsFolder1.PerformLayout()
        Me.panelProgress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPath1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblPath2 As System.Windows.Forms.Label
    Friend WithEvents lst1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lst2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tsCenter As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdClone1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSendLeft As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSynch As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSendRight As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tsFolder1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsFolder2 As System.Windows.Forms.ToolStrip
    Friend WithEvents lblTotal2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdDeleteAll2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdRemove2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTotal1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdDeleteAll1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdRemove1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblTotalMatches As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmdSendSelLeft As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSynchSel As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSendSelRight As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdClone2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmdSelectFolder2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdSelectFolder1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuAnalyze As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents menuRootFolderOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuIncludeSubfolders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdAnalyze As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblViewMode As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblSelected2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblSelected1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmdDeleteSelected2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdDeleteSelected1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuViewMode As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents vmSynchronize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmCloneFolder1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmCloneFolder2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmNewFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmNewerFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmOlderFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmLargerFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vmSmallerFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents panelProgress As System.Windows.Forms.Panel
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents cmdCancelProgress As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
End Class
