Partial Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlugin))
        Dim GridEXLayout4 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        Panel1 = New System.Windows.Forms.Panel
        tabStep = New DaikaHyoCalcPlugin.ucTab
        tabJinkenhi = New Janus.Windows.UI.Tab.UITabPage
        UcGroupBox8 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbTobi = New DaikaHyoCalcPlugin.ucComboBox
        UcGroupBox5 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbTokushuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        UcGroupBox9 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbFutsuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        UcGroupBox11 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbSewayaku = New DaikaHyoCalcPlugin.ucComboBox
        Label14 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        tabZairyohi = New Janus.Windows.UI.Tab.UITabPage
        UcGroupBox6 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbSoftConcrete = New DaikaHyoCalcPlugin.ucComboBox
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        tabUntentanka = New Janus.Windows.UI.Tab.UITabPage
        UcGroupBox12 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbCrawlerCrane = New DaikaHyoCalcPlugin.ucComboBox
        UcGroupBox10 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbReverseCirculation = New DaikaHyoCalcPlugin.ucComboBox
        UcGroupBox7 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbBackhoe = New DaikaHyoCalcPlugin.ucComboBox
        UcGroupBox4 = New DaikaHyoCalcPlugin.ucGroupBox
        cmbPressDrawingMachine = New DaikaHyoCalcPlugin.ucComboBox
        Label11 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        tabCalc = New Janus.Windows.UI.Tab.UITabPage
        UcGroupBox3 = New DaikaHyoCalcPlugin.ucGroupBox
        numK = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label3 = New System.Windows.Forms.Label
        numL = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        numQ = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label7 = New System.Windows.Forms.Label
        UcGroupBox2 = New DaikaHyoCalcPlugin.ucGroupBox
        Label25 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        numEpsilon2 = New DaikaHyoCalcPlugin.ucNumericEditBox
        numEpsilon1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        numD = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label17 = New System.Windows.Forms.Label
        numDelta = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label15 = New System.Windows.Forms.Label
        numGamma = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label5 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        cmbLength = New DaikaHyoCalcPlugin.ucComboBox
        numd1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Label22 = New System.Windows.Forms.Label
        cmbConstructionMethod = New DaikaHyoCalcPlugin.ucComboBox
        Label19 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        tabShowGrid = New Janus.Windows.UI.Tab.UITabPage
        UcGroupBox16 = New DaikaHyoCalcPlugin.ucGroupBox
        grdSekoLineItem = New DaikaHyoCalcPlugin.ucGridEx
        UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        UcGridEx1 = New DaikaHyoCalcPlugin.ucGridEx
        DstPluginSetting1 = New DaikaHyoCalcPlugin.dstPluginSetting
        tabMessage = New DaikaHyoCalcPlugin.ucTab
        UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        UcGroupBox1 = New DaikaHyoCalcPlugin.ucGroupBox
        lblStep6 = New System.Windows.Forms.Label
        lblStep5 = New System.Windows.Forms.Label
        lblStep4 = New System.Windows.Forms.Label
        lblStep3 = New System.Windows.Forms.Label
        lblStep2 = New System.Windows.Forms.Label
        lblStep1 = New System.Windows.Forms.Label
        Panel2 = New System.Windows.Forms.Panel
        UcButton5 = New DaikaHyoCalcPlugin.ucButton
        btnCancel = New DaikaHyoCalcPlugin.ucButton
        btnNext = New DaikaHyoCalcPlugin.ucButton
        btnBack = New DaikaHyoCalcPlugin.ucButton
        btnOK = New DaikaHyoCalcPlugin.ucButton
        RibbonStatusBar1 = New Janus.Windows.Ribbon.RibbonStatusBar
        lblMessage = New Janus.Windows.Ribbon.LabelCommand
        DstReverseCirculation1 = New dstReverseCirculation
        CType(OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel1.SuspendLayout()
        CType(tabStep, System.ComponentModel.ISupportInitialize).BeginInit()
        tabStep.SuspendLayout()
        tabJinkenhi.SuspendLayout()
        CType(UcGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox8.SuspendLayout()
        CType(UcGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox5.SuspendLayout()
        CType(UcGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox9.SuspendLayout()
        CType(UcGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox11.SuspendLayout()
        tabZairyohi.SuspendLayout()
        CType(UcGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox6.SuspendLayout()
        tabUntentanka.SuspendLayout()
        CType(UcGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox12.SuspendLayout()
        CType(UcGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox10.SuspendLayout()
        CType(UcGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox7.SuspendLayout()
        CType(UcGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox4.SuspendLayout()
        tabCalc.SuspendLayout()
        CType(UcGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox3.SuspendLayout()
        CType(UcGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox2.SuspendLayout()
        tabShowGrid.SuspendLayout()
        CType(UcGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox16.SuspendLayout()
        CType(grdSekoLineItem, System.ComponentModel.ISupportInitialize).BeginInit()
        UiTabPage2.SuspendLayout()
        CType(UcGridEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DstPluginSetting1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(tabMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        tabMessage.SuspendLayout()
        UiTabPage1.SuspendLayout()
        CType(UcGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        UcGroupBox1.SuspendLayout()
        Panel2.SuspendLayout()
        CType(DstReverseCirculation1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OfficeFormAdorner1
        '
        Me.OfficeFormAdorner1.Form = Me
        Me.OfficeFormAdorner1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Blue
        Me.OfficeFormAdorner1.Office2007CustomColor = System.Drawing.Color.Empty
        '
        'Panel1
        '
        Panel1.Controls.Add(tabStep)
        Panel1.Controls.Add(tabMessage)
        Panel1.Controls.Add(Panel2)
        Panel1.Controls.Add(RibbonStatusBar1)
        Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Panel1.Location = New System.Drawing.Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(751, 488)
        Panel1.TabIndex = 0
        '
        'tabStep
        '
        tabStep.Dock = System.Windows.Forms.DockStyle.Fill
        tabStep.Location = New System.Drawing.Point(200, 56)
        tabStep.Name = "tabStep"
        tabStep.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        tabStep.Size = New System.Drawing.Size(551, 409)
        tabStep.TabIndex = 0
        tabStep.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabJinkenhi, Me.tabZairyohi, Me.tabUntentanka, Me.tabCalc, Me.tabShowGrid, Me.UiTabPage2})
        tabStep.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OneNote2007
        '
        'tabJinkenhi
        '
        tabJinkenhi.Controls.Add(UcGroupBox8)
        tabJinkenhi.Controls.Add(UcGroupBox5)
        tabJinkenhi.Controls.Add(UcGroupBox9)
        tabJinkenhi.Controls.Add(UcGroupBox11)
        tabJinkenhi.Controls.Add(Label14)
        tabJinkenhi.Controls.Add(Label13)
        tabJinkenhi.Controls.Add(Label12)
        tabJinkenhi.Location = New System.Drawing.Point(1, 20)
        tabJinkenhi.Name = "tabJinkenhi"
        tabJinkenhi.Size = New System.Drawing.Size(549, 388)
        tabJinkenhi.Text = "人件費突合せ"
        '
        'UcGroupBox8
        '
        UcGroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox8.BackColor = System.Drawing.Color.Transparent
        UcGroupBox8.Controls.Add(cmbTobi)
        UcGroupBox8.FadeIn = False
        UcGroupBox8.Location = New System.Drawing.Point(5, 200)
        UcGroupBox8.MinimumHeight = 100
        UcGroupBox8.MinimumWidth = 200
        UcGroupBox8.Name = "UcGroupBox8"
        UcGroupBox8.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox8.Size = New System.Drawing.Size(539, 55)
        UcGroupBox8.SizeStep = 2
        UcGroupBox8.TabIndex = 16
        UcGroupBox8.Text = "とび工"
        UcGroupBox8.TimeStep = 100
        UcGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbTobi
        '
        cmbTobi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbTobi.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbTobi.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbTobi.Initialize = False
        cmbTobi.Location = New System.Drawing.Point(8, 18)
        cmbTobi.Message = Nothing
        cmbTobi.MessageLabelCommand = Nothing
        cmbTobi.MessageObject = Nothing
        cmbTobi.MessageToolStripStatusLabel = Nothing
        cmbTobi.Name = "cmbTobi"
        cmbTobi.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbTobi.Size = New System.Drawing.Size(521, 19)
        cmbTobi.TabIndex = 0
        cmbTobi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UcGroupBox5
        '
        UcGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox5.BackColor = System.Drawing.Color.Transparent
        UcGroupBox5.Controls.Add(cmbTokushuSagyoin)
        UcGroupBox5.FadeIn = False
        UcGroupBox5.Location = New System.Drawing.Point(5, 139)
        UcGroupBox5.MinimumHeight = 100
        UcGroupBox5.MinimumWidth = 200
        UcGroupBox5.Name = "UcGroupBox5"
        UcGroupBox5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox5.Size = New System.Drawing.Size(539, 55)
        UcGroupBox5.SizeStep = 2
        UcGroupBox5.TabIndex = 15
        UcGroupBox5.Text = "特殊作業員"
        UcGroupBox5.TimeStep = 100
        UcGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbTokushuSagyoin
        '
        cmbTokushuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbTokushuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbTokushuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbTokushuSagyoin.Initialize = False
        cmbTokushuSagyoin.Location = New System.Drawing.Point(8, 18)
        cmbTokushuSagyoin.Message = Nothing
        cmbTokushuSagyoin.MessageLabelCommand = Nothing
        cmbTokushuSagyoin.MessageObject = Nothing
        cmbTokushuSagyoin.MessageToolStripStatusLabel = Nothing
        cmbTokushuSagyoin.Name = "cmbTokushuSagyoin"
        cmbTokushuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbTokushuSagyoin.Size = New System.Drawing.Size(521, 19)
        cmbTokushuSagyoin.TabIndex = 0
        cmbTokushuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UcGroupBox9
        '
        UcGroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox9.BackColor = System.Drawing.Color.Transparent
        UcGroupBox9.Controls.Add(cmbFutsuSagyoin)
        UcGroupBox9.FadeIn = False
        UcGroupBox9.Location = New System.Drawing.Point(5, 261)
        UcGroupBox9.MinimumHeight = 100
        UcGroupBox9.MinimumWidth = 200
        UcGroupBox9.Name = "UcGroupBox9"
        UcGroupBox9.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox9.Size = New System.Drawing.Size(539, 55)
        UcGroupBox9.SizeStep = 2
        UcGroupBox9.TabIndex = 4
        UcGroupBox9.Text = "普通作業員"
        UcGroupBox9.TimeStep = 100
        UcGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbFutsuSagyoin
        '
        cmbFutsuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbFutsuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbFutsuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbFutsuSagyoin.Initialize = False
        cmbFutsuSagyoin.Location = New System.Drawing.Point(8, 18)
        cmbFutsuSagyoin.Message = Nothing
        cmbFutsuSagyoin.MessageLabelCommand = Nothing
        cmbFutsuSagyoin.MessageObject = Nothing
        cmbFutsuSagyoin.MessageToolStripStatusLabel = Nothing
        cmbFutsuSagyoin.Name = "cmbFutsuSagyoin"
        cmbFutsuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbFutsuSagyoin.Size = New System.Drawing.Size(521, 19)
        cmbFutsuSagyoin.TabIndex = 0
        cmbFutsuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UcGroupBox11
        '
        UcGroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox11.BackColor = System.Drawing.Color.Transparent
        UcGroupBox11.Controls.Add(cmbSewayaku)
        UcGroupBox11.FadeIn = False
        UcGroupBox11.Location = New System.Drawing.Point(5, 78)
        UcGroupBox11.MinimumHeight = 100
        UcGroupBox11.MinimumWidth = 200
        UcGroupBox11.Name = "UcGroupBox11"
        UcGroupBox11.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox11.Size = New System.Drawing.Size(539, 55)
        UcGroupBox11.SizeStep = 2
        UcGroupBox11.TabIndex = 3
        UcGroupBox11.Text = "世話役"
        UcGroupBox11.TimeStep = 100
        UcGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbSewayaku
        '
        cmbSewayaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbSewayaku.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbSewayaku.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbSewayaku.Initialize = False
        cmbSewayaku.Location = New System.Drawing.Point(8, 18)
        cmbSewayaku.Message = Nothing
        cmbSewayaku.MessageLabelCommand = Nothing
        cmbSewayaku.MessageObject = Nothing
        cmbSewayaku.MessageToolStripStatusLabel = Nothing
        cmbSewayaku.Name = "cmbSewayaku"
        cmbSewayaku.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbSewayaku.Size = New System.Drawing.Size(521, 19)
        cmbSewayaku.TabIndex = 0
        cmbSewayaku.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Location = New System.Drawing.Point(11, 56)
        Label14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(406, 12)
        Label14.TabIndex = 2
        Label14.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Location = New System.Drawing.Point(11, 40)
        Label13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(239, 12)
        Label13.TabIndex = 1
        Label13.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Location = New System.Drawing.Point(11, 24)
        Label12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(210, 12)
        Label12.TabIndex = 0
        Label12.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabZairyohi
        '
        tabZairyohi.Controls.Add(UcGroupBox6)
        tabZairyohi.Controls.Add(Label8)
        tabZairyohi.Controls.Add(Label9)
        tabZairyohi.Controls.Add(Label10)
        tabZairyohi.Location = New System.Drawing.Point(1, 20)
        tabZairyohi.Name = "tabZairyohi"
        tabZairyohi.Size = New System.Drawing.Size(549, 388)
        tabZairyohi.Text = "材料費突合せ"
        '
        'UcGroupBox6
        '
        UcGroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox6.BackColor = System.Drawing.Color.Transparent
        UcGroupBox6.Controls.Add(cmbSoftConcrete)
        UcGroupBox6.FadeIn = False
        UcGroupBox6.Location = New System.Drawing.Point(5, 78)
        UcGroupBox6.MinimumHeight = 100
        UcGroupBox6.MinimumWidth = 200
        UcGroupBox6.Name = "UcGroupBox6"
        UcGroupBox6.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox6.Size = New System.Drawing.Size(539, 55)
        UcGroupBox6.SizeStep = 2
        UcGroupBox6.TabIndex = 12
        UcGroupBox6.Text = "コンクリート"
        UcGroupBox6.TimeStep = 100
        UcGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbSoftConcrete
        '
        cmbSoftConcrete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbSoftConcrete.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbSoftConcrete.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbSoftConcrete.Initialize = False
        cmbSoftConcrete.Location = New System.Drawing.Point(8, 18)
        cmbSoftConcrete.Message = Nothing
        cmbSoftConcrete.MessageLabelCommand = Nothing
        cmbSoftConcrete.MessageObject = Nothing
        cmbSoftConcrete.MessageToolStripStatusLabel = Nothing
        cmbSoftConcrete.Name = "cmbSoftConcrete"
        cmbSoftConcrete.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbSoftConcrete.Size = New System.Drawing.Size(521, 19)
        cmbSoftConcrete.TabIndex = 0
        cmbSoftConcrete.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Location = New System.Drawing.Point(11, 56)
        Label8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(406, 12)
        Label8.TabIndex = 2
        Label8.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Location = New System.Drawing.Point(11, 40)
        Label9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(239, 12)
        Label9.TabIndex = 1
        Label9.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Location = New System.Drawing.Point(11, 24)
        Label10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(210, 12)
        Label10.TabIndex = 0
        Label10.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabUntentanka
        '
        tabUntentanka.Controls.Add(UcGroupBox12)
        tabUntentanka.Controls.Add(UcGroupBox10)
        tabUntentanka.Controls.Add(UcGroupBox7)
        tabUntentanka.Controls.Add(UcGroupBox4)
        tabUntentanka.Controls.Add(Label11)
        tabUntentanka.Controls.Add(Label20)
        tabUntentanka.Controls.Add(Label21)
        tabUntentanka.Location = New System.Drawing.Point(1, 20)
        tabUntentanka.Name = "tabUntentanka"
        tabUntentanka.Size = New System.Drawing.Size(549, 388)
        tabUntentanka.Text = "運転単価突合せ"
        '
        'UcGroupBox12
        '
        UcGroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox12.BackColor = System.Drawing.Color.Transparent
        UcGroupBox12.Controls.Add(cmbCrawlerCrane)
        UcGroupBox12.FadeIn = False
        UcGroupBox12.Location = New System.Drawing.Point(5, 200)
        UcGroupBox12.MinimumHeight = 100
        UcGroupBox12.MinimumWidth = 200
        UcGroupBox12.Name = "UcGroupBox12"
        UcGroupBox12.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox12.Size = New System.Drawing.Size(539, 55)
        UcGroupBox12.SizeStep = 2
        UcGroupBox12.TabIndex = 7
        UcGroupBox12.Text = "クローラクレーン運転"
        UcGroupBox12.TimeStep = 100
        UcGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbCrawlerCrane
        '
        cmbCrawlerCrane.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbCrawlerCrane.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbCrawlerCrane.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbCrawlerCrane.Initialize = False
        cmbCrawlerCrane.Location = New System.Drawing.Point(8, 18)
        cmbCrawlerCrane.Message = Nothing
        cmbCrawlerCrane.MessageLabelCommand = Nothing
        cmbCrawlerCrane.MessageObject = Nothing
        cmbCrawlerCrane.MessageToolStripStatusLabel = Nothing
        cmbCrawlerCrane.Name = "cmbCrawlerCrane"
        cmbCrawlerCrane.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbCrawlerCrane.Size = New System.Drawing.Size(521, 19)
        cmbCrawlerCrane.TabIndex = 0
        cmbCrawlerCrane.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UcGroupBox10
        '
        UcGroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox10.BackColor = System.Drawing.Color.Transparent
        UcGroupBox10.Controls.Add(cmbReverseCirculation)
        UcGroupBox10.FadeIn = False
        UcGroupBox10.Location = New System.Drawing.Point(5, 139)
        UcGroupBox10.MinimumHeight = 100
        UcGroupBox10.MinimumWidth = 200
        UcGroupBox10.Name = "UcGroupBox10"
        UcGroupBox10.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox10.Size = New System.Drawing.Size(539, 55)
        UcGroupBox10.SizeStep = 2
        UcGroupBox10.TabIndex = 6
        UcGroupBox10.Text = "リバースサーキュレーションドリル損料"
        UcGroupBox10.TimeStep = 100
        UcGroupBox10.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbReverseCirculation
        '
        cmbReverseCirculation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbReverseCirculation.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbReverseCirculation.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbReverseCirculation.Initialize = False
        cmbReverseCirculation.Location = New System.Drawing.Point(8, 18)
        cmbReverseCirculation.Message = Nothing
        cmbReverseCirculation.MessageLabelCommand = Nothing
        cmbReverseCirculation.MessageObject = Nothing
        cmbReverseCirculation.MessageToolStripStatusLabel = Nothing
        cmbReverseCirculation.Name = "cmbReverseCirculation"
        cmbReverseCirculation.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbReverseCirculation.Size = New System.Drawing.Size(521, 19)
        cmbReverseCirculation.TabIndex = 0
        cmbReverseCirculation.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UcGroupBox7
        '
        UcGroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox7.BackColor = System.Drawing.Color.Transparent
        UcGroupBox7.Controls.Add(cmbBackhoe)
        UcGroupBox7.FadeIn = False
        UcGroupBox7.Location = New System.Drawing.Point(5, 261)
        UcGroupBox7.MinimumHeight = 100
        UcGroupBox7.MinimumWidth = 200
        UcGroupBox7.Name = "UcGroupBox7"
        UcGroupBox7.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox7.Size = New System.Drawing.Size(539, 55)
        UcGroupBox7.SizeStep = 2
        UcGroupBox7.TabIndex = 5
        UcGroupBox7.Text = "バックホウ運転"
        UcGroupBox7.TimeStep = 100
        UcGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbBackhoe
        '
        cmbBackhoe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBackhoe.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbBackhoe.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbBackhoe.Initialize = False
        cmbBackhoe.Location = New System.Drawing.Point(8, 18)
        cmbBackhoe.Message = Nothing
        cmbBackhoe.MessageLabelCommand = Nothing
        cmbBackhoe.MessageObject = Nothing
        cmbBackhoe.MessageToolStripStatusLabel = Nothing
        cmbBackhoe.Name = "cmbBackhoe"
        cmbBackhoe.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbBackhoe.Size = New System.Drawing.Size(521, 19)
        cmbBackhoe.TabIndex = 0
        cmbBackhoe.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UcGroupBox4
        '
        UcGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox4.BackColor = System.Drawing.Color.Transparent
        UcGroupBox4.Controls.Add(cmbPressDrawingMachine)
        UcGroupBox4.FadeIn = False
        UcGroupBox4.Location = New System.Drawing.Point(5, 78)
        UcGroupBox4.MinimumHeight = 100
        UcGroupBox4.MinimumWidth = 200
        UcGroupBox4.Name = "UcGroupBox4"
        UcGroupBox4.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox4.Size = New System.Drawing.Size(539, 55)
        UcGroupBox4.SizeStep = 2
        UcGroupBox4.TabIndex = 4
        UcGroupBox4.Text = "油圧式鋼管圧入引抜機損料"
        UcGroupBox4.TimeStep = 100
        UcGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbPressDrawingMachine
        '
        cmbPressDrawingMachine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbPressDrawingMachine.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbPressDrawingMachine.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbPressDrawingMachine.Initialize = False
        cmbPressDrawingMachine.Location = New System.Drawing.Point(8, 18)
        cmbPressDrawingMachine.Message = Nothing
        cmbPressDrawingMachine.MessageLabelCommand = Nothing
        cmbPressDrawingMachine.MessageObject = Nothing
        cmbPressDrawingMachine.MessageToolStripStatusLabel = Nothing
        cmbPressDrawingMachine.Name = "cmbPressDrawingMachine"
        cmbPressDrawingMachine.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbPressDrawingMachine.Size = New System.Drawing.Size(521, 19)
        cmbPressDrawingMachine.TabIndex = 0
        cmbPressDrawingMachine.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Location = New System.Drawing.Point(11, 56)
        Label11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(406, 12)
        Label11.TabIndex = 2
        Label11.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Location = New System.Drawing.Point(11, 40)
        Label20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(239, 12)
        Label20.TabIndex = 1
        Label20.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Location = New System.Drawing.Point(11, 24)
        Label21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(210, 12)
        Label21.TabIndex = 0
        Label21.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabCalc
        '
        tabCalc.Controls.Add(UcGroupBox3)
        tabCalc.Controls.Add(UcGroupBox2)
        tabCalc.Location = New System.Drawing.Point(1, 20)
        tabCalc.Name = "tabCalc"
        tabCalc.Size = New System.Drawing.Size(549, 388)
        tabCalc.Text = "数量計算"
        '
        'UcGroupBox3
        '
        UcGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox3.BackColor = System.Drawing.Color.Transparent
        UcGroupBox3.Controls.Add(numK)
        UcGroupBox3.Controls.Add(Label3)
        UcGroupBox3.Controls.Add(numL)
        UcGroupBox3.Controls.Add(Label2)
        UcGroupBox3.Controls.Add(Label1)
        UcGroupBox3.Controls.Add(Label6)
        UcGroupBox3.Controls.Add(numQ)
        UcGroupBox3.Controls.Add(Label7)
        UcGroupBox3.FadeIn = False
        UcGroupBox3.Location = New System.Drawing.Point(5, 231)
        UcGroupBox3.MinimumHeight = 100
        UcGroupBox3.MinimumWidth = 200
        UcGroupBox3.Name = "UcGroupBox3"
        UcGroupBox3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox3.Size = New System.Drawing.Size(539, 98)
        UcGroupBox3.SizeStep = 2
        UcGroupBox3.TabIndex = 1
        UcGroupBox3.Text = "コンクリート使用量"
        UcGroupBox3.TimeStep = 100
        UcGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'numK
        '
        numK.BackColor = System.Drawing.SystemColors.Info
        numK.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numK.FormatString = "0.00"
        numK.Location = New System.Drawing.Point(125, 67)
        numK.Message = Nothing
        numK.MessageLabelCommand = Nothing
        numK.MessageObject = Nothing
        numK.MessageToolStripStatusLabel = Nothing
        numK.Name = "numK"
        numK.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numK.ReadOnly = True
        numK.Size = New System.Drawing.Size(100, 19)
        numK.SkipByLength = False
        numK.TabIndex = 10
        numK.TabStop = False
        numK.Text = "0.12"
        numK.Value = New Decimal(New Integer() {12, 0, 0, 131072})
        numK.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(6, 71)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(106, 12)
        Label3.TabIndex = 7
        Label3.Text = "コンクリートロス率（Ｋ）"
        '
        'numL
        '
        numL.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numL.FormatString = "0.00"
        numL.Location = New System.Drawing.Point(125, 42)
        numL.Message = Nothing
        numL.MessageLabelCommand = Nothing
        numL.MessageObject = Nothing
        numL.MessageToolStripStatusLabel = Nothing
        numL.Name = "numL"
        numL.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numL.Size = New System.Drawing.Size(100, 19)
        numL.SkipByLength = False
        numL.TabIndex = 8
        numL.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        numL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(231, 46)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(22, 12)
        Label2.TabIndex = 6
        Label2.Text = "(m)"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(6, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(49, 12)
        Label1.TabIndex = 4
        Label1.Text = "杭長（Ｌ）"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(231, 21)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(54, 12)
        Label6.TabIndex = 2
        Label6.Text = "（ｍ３/本）"
        '
        'numQ
        '
        numQ.BackColor = System.Drawing.SystemColors.Info
        numQ.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numQ.FormatString = "0.00"
        numQ.Location = New System.Drawing.Point(125, 17)
        numQ.Message = Nothing
        numQ.MessageLabelCommand = Nothing
        numQ.MessageObject = Nothing
        numQ.MessageToolStripStatusLabel = Nothing
        numQ.Name = "numQ"
        numQ.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numQ.ReadOnly = True
        numQ.Size = New System.Drawing.Size(100, 19)
        numQ.SkipByLength = False
        numQ.TabIndex = 1
        numQ.TabStop = False
        numQ.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        numQ.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(6, 21)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(113, 12)
        Label7.TabIndex = 0
        Label7.Text = "コンクリート使用量（Ｑ）"
        '
        'UcGroupBox2
        '
        UcGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox2.BackColor = System.Drawing.Color.Transparent
        UcGroupBox2.Controls.Add(Label25)
        UcGroupBox2.Controls.Add(Label18)
        UcGroupBox2.Controls.Add(numEpsilon2)
        UcGroupBox2.Controls.Add(numEpsilon1)
        UcGroupBox2.Controls.Add(numD)
        UcGroupBox2.Controls.Add(Label17)
        UcGroupBox2.Controls.Add(numDelta)
        UcGroupBox2.Controls.Add(Label15)
        UcGroupBox2.Controls.Add(numGamma)
        UcGroupBox2.Controls.Add(Label5)
        UcGroupBox2.Controls.Add(Label24)
        UcGroupBox2.Controls.Add(Label23)
        UcGroupBox2.Controls.Add(cmbLength)
        UcGroupBox2.Controls.Add(numd1)
        UcGroupBox2.Controls.Add(Label22)
        UcGroupBox2.Controls.Add(cmbConstructionMethod)
        UcGroupBox2.Controls.Add(Label19)
        UcGroupBox2.Controls.Add(Label4)
        UcGroupBox2.FadeIn = False
        UcGroupBox2.Location = New System.Drawing.Point(5, 3)
        UcGroupBox2.MinimumHeight = 100
        UcGroupBox2.MinimumWidth = 200
        UcGroupBox2.Name = "UcGroupBox2"
        UcGroupBox2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox2.Size = New System.Drawing.Size(539, 222)
        UcGroupBox2.SizeStep = 2
        UcGroupBox2.TabIndex = 0
        UcGroupBox2.Text = "施工数量"
        UcGroupBox2.TimeStep = 100
        UcGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(6, 197)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(97, 12)
        Label25.TabIndex = 25
        Label25.Text = "クレーン係数（ε２）"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(6, 172)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(97, 12)
        Label18.TabIndex = 24
        Label18.Text = "クレーン係数（ε１）"
        '
        'numEpsilon2
        '
        numEpsilon2.BackColor = System.Drawing.SystemColors.Info
        numEpsilon2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numEpsilon2.FormatString = "0.00"
        numEpsilon2.Location = New System.Drawing.Point(109, 193)
        numEpsilon2.Message = Nothing
        numEpsilon2.MessageLabelCommand = Nothing
        numEpsilon2.MessageObject = Nothing
        numEpsilon2.MessageToolStripStatusLabel = Nothing
        numEpsilon2.Name = "numEpsilon2"
        numEpsilon2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numEpsilon2.ReadOnly = True
        numEpsilon2.Size = New System.Drawing.Size(100, 19)
        numEpsilon2.SkipByLength = False
        numEpsilon2.TabIndex = 23
        numEpsilon2.TabStop = False
        numEpsilon2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        numEpsilon2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'numEpsilon1
        '
        numEpsilon1.BackColor = System.Drawing.SystemColors.Info
        numEpsilon1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numEpsilon1.FormatString = "0.00"
        numEpsilon1.Location = New System.Drawing.Point(109, 168)
        numEpsilon1.Message = Nothing
        numEpsilon1.MessageLabelCommand = Nothing
        numEpsilon1.MessageObject = Nothing
        numEpsilon1.MessageToolStripStatusLabel = Nothing
        numEpsilon1.Name = "numEpsilon1"
        numEpsilon1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numEpsilon1.ReadOnly = True
        numEpsilon1.Size = New System.Drawing.Size(100, 19)
        numEpsilon1.SkipByLength = False
        numEpsilon1.TabIndex = 22
        numEpsilon1.TabStop = False
        numEpsilon1.Text = "0.99"
        numEpsilon1.Value = New Decimal(New Integer() {99, 0, 0, 131072})
        numEpsilon1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'numD
        '
        numD.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numD.FormatString = "0"
        numD.Location = New System.Drawing.Point(109, 68)
        numD.Message = Nothing
        numD.MessageLabelCommand = Nothing
        numD.MessageObject = Nothing
        numD.MessageToolStripStatusLabel = Nothing
        numD.Name = "numD"
        numD.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numD.Size = New System.Drawing.Size(100, 19)
        numD.SkipByLength = False
        numD.TabIndex = 5
        numD.Text = "0"
        numD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        numD.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(6, 147)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(77, 12)
        Label17.TabIndex = 21
        Label17.Text = "掘削係数（δ）"
        '
        'numDelta
        '
        numDelta.BackColor = System.Drawing.SystemColors.Info
        numDelta.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numDelta.FormatString = "0.00"
        numDelta.Location = New System.Drawing.Point(109, 143)
        numDelta.Message = Nothing
        numDelta.MessageLabelCommand = Nothing
        numDelta.MessageObject = Nothing
        numDelta.MessageToolStripStatusLabel = Nothing
        numDelta.Name = "numDelta"
        numDelta.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numDelta.ReadOnly = True
        numDelta.Size = New System.Drawing.Size(100, 19)
        numDelta.SkipByLength = False
        numDelta.TabIndex = 20
        numDelta.TabStop = False
        numDelta.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        numDelta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(6, 122)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(77, 12)
        Label15.TabIndex = 19
        Label15.Text = "施工係数（γ）"
        '
        'numGamma
        '
        numGamma.BackColor = System.Drawing.SystemColors.Info
        numGamma.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numGamma.FormatString = "0.00"
        numGamma.Location = New System.Drawing.Point(109, 118)
        numGamma.Message = Nothing
        numGamma.MessageLabelCommand = Nothing
        numGamma.MessageObject = Nothing
        numGamma.MessageToolStripStatusLabel = Nothing
        numGamma.Name = "numGamma"
        numGamma.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numGamma.ReadOnly = True
        numGamma.Size = New System.Drawing.Size(100, 19)
        numGamma.SkipByLength = False
        numGamma.TabIndex = 18
        numGamma.TabStop = False
        numGamma.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        numGamma.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(6, 97)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(80, 12)
        Label5.TabIndex = 17
        Label5.Text = "施工日数（ｄ１）"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(286, 47)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(24, 12)
        Label24.TabIndex = 16
        Label24.Text = "(ｍ)"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(6, 47)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(69, 12)
        Label23.TabIndex = 15
        Label23.Text = "掘削長（Ｌ１）"
        '
        'cmbLength
        '
        cmbLength.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbLength.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbLength.Initialize = False
        cmbLength.Location = New System.Drawing.Point(109, 43)
        cmbLength.Message = Nothing
        cmbLength.MessageLabelCommand = Nothing
        cmbLength.MessageObject = Nothing
        cmbLength.MessageToolStripStatusLabel = Nothing
        cmbLength.Name = "cmbLength"
        cmbLength.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbLength.Size = New System.Drawing.Size(171, 19)
        cmbLength.TabIndex = 14
        cmbLength.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'numd1
        '
        numd1.BackColor = System.Drawing.SystemColors.Info
        numd1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Non
        numd1.FormatString = "0.00"
        numd1.Location = New System.Drawing.Point(109, 93)
        numd1.Message = Nothing
        numd1.MessageLabelCommand = Nothing
        numd1.MessageObject = Nothing
        numd1.MessageToolStripStatusLabel = Nothing
        numd1.Name = "numd1"
        numd1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        numd1.ReadOnly = True
        numd1.Size = New System.Drawing.Size(100, 19)
        numd1.SkipByLength = False
        numd1.TabIndex = 4
        numd1.TabStop = False
        numd1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        numd1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(6, 72)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(49, 12)
        Label22.TabIndex = 13
        Label22.Text = "杭径（D）"
        '
        'cmbConstructionMethod
        '
        cmbConstructionMethod.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbConstructionMethod.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Non
        cmbConstructionMethod.Initialize = False
        cmbConstructionMethod.Location = New System.Drawing.Point(109, 18)
        cmbConstructionMethod.Message = Nothing
        cmbConstructionMethod.MessageLabelCommand = Nothing
        cmbConstructionMethod.MessageObject = Nothing
        cmbConstructionMethod.MessageToolStripStatusLabel = Nothing
        cmbConstructionMethod.Name = "cmbConstructionMethod"
        cmbConstructionMethod.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        cmbConstructionMethod.Size = New System.Drawing.Size(171, 19)
        cmbConstructionMethod.TabIndex = 11
        cmbConstructionMethod.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(215, 72)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(35, 12)
        Label19.TabIndex = 8
        Label19.Text = "(ｍｍ)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(6, 22)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(29, 12)
        Label4.TabIndex = 0
        Label4.Text = "工法"
        '
        'tabShowGrid
        '
        tabShowGrid.Controls.Add(UcGroupBox16)
        tabShowGrid.Location = New System.Drawing.Point(1, 20)
        tabShowGrid.Name = "tabShowGrid"
        tabShowGrid.Size = New System.Drawing.Size(524, 384)
        tabShowGrid.Text = "数量反映"
        '
        'UcGroupBox16
        '
        UcGroupBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox16.BackColor = System.Drawing.Color.Transparent
        UcGroupBox16.Controls.Add(grdSekoLineItem)
        UcGroupBox16.FadeIn = False
        UcGroupBox16.Location = New System.Drawing.Point(5, 3)
        UcGroupBox16.MinimumHeight = 100
        UcGroupBox16.MinimumWidth = 200
        UcGroupBox16.Name = "UcGroupBox16"
        UcGroupBox16.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox16.Size = New System.Drawing.Size(514, 378)
        UcGroupBox16.SizeStep = 2
        UcGroupBox16.TabIndex = 9
        UcGroupBox16.Text = "計算結果"
        UcGroupBox16.TimeStep = 100
        UcGroupBox16.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'grdSekoLineItem
        '
        grdSekoLineItem.AlternatingColors = True
        grdSekoLineItem.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
        grdSekoLineItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        grdSekoLineItem.ColumnAutoResize = True
        grdSekoLineItem.ColumnSetHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        grdSekoLineItem.CtrlColumn = Nothing
        grdSekoLineItem.DataFont = Nothing
        GridEXLayout3.LayoutString = resources.GetString("grdSekoLineItem_DesignTimeLayout.LayoutString")
        grdSekoLineItem.DesignTimeLayout = GridEXLayout3
        grdSekoLineItem.EmptyRows = True
        grdSekoLineItem.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        grdSekoLineItem.GroupByBoxVisible = False
        grdSekoLineItem.HeaderFont = Nothing
        grdSekoLineItem.HeaderPrint = True
        grdSekoLineItem.LeftMargin = 0.0!
        grdSekoLineItem.Location = New System.Drawing.Point(6, 18)
        grdSekoLineItem.Message = Nothing
        grdSekoLineItem.MessageLabelCommand = Nothing
        grdSekoLineItem.MessageObject = Nothing
        grdSekoLineItem.MessageToolStripStatusLabel = Nothing
        grdSekoLineItem.Name = "grdSekoLineItem"
        grdSekoLineItem.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        grdSekoLineItem.PrintHeight = 0.0!
        grdSekoLineItem.PrintWidth = 0.0!
        grdSekoLineItem.RowHeight = 3.0!
        grdSekoLineItem.Size = New System.Drawing.Size(502, 354)
        grdSekoLineItem.SortID = "SortID"
        grdSekoLineItem.TabIndex = 0
        grdSekoLineItem.TagCount = 11
        grdSekoLineItem.TagLine = False
        grdSekoLineItem.TopMargin = 0.0!
        grdSekoLineItem.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'UiTabPage2
        '
        UiTabPage2.Controls.Add(UcGridEx1)
        UiTabPage2.Location = New System.Drawing.Point(1, 20)
        UiTabPage2.Name = "UiTabPage2"
        UiTabPage2.Size = New System.Drawing.Size(548, 378)
        UiTabPage2.Text = "New Tab"
        '
        'UcGridEx1
        '
        UcGridEx1.CtrlColumn = Nothing
        UcGridEx1.DataFont = Nothing
        UcGridEx1.DataSource = Me.DstPluginSetting1
        GridEXLayout4.LayoutString = resources.GetString("UcGridEx1_DesignTimeLayout.LayoutString")
        UcGridEx1.DesignTimeLayout = GridEXLayout4
        UcGridEx1.Dock = System.Windows.Forms.DockStyle.Fill
        UcGridEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UcGridEx1.GroupByBoxVisible = False
        UcGridEx1.HeaderFont = Nothing
        UcGridEx1.HeaderPrint = True
        UcGridEx1.Hierarchical = True
        UcGridEx1.LeftMargin = 0.0!
        UcGridEx1.Location = New System.Drawing.Point(0, 0)
        UcGridEx1.Message = Nothing
        UcGridEx1.MessageLabelCommand = Nothing
        UcGridEx1.MessageObject = Nothing
        UcGridEx1.MessageToolStripStatusLabel = Nothing
        UcGridEx1.Name = "UcGridEx1"
        UcGridEx1.PrintHeight = 0.0!
        UcGridEx1.PrintWidth = 0.0!
        UcGridEx1.RowHeight = 3.0!
        UcGridEx1.Size = New System.Drawing.Size(548, 378)
        UcGridEx1.SortID = "SortID"
        UcGridEx1.TabIndex = 0
        UcGridEx1.TagCount = 11
        UcGridEx1.TagLine = False
        UcGridEx1.TopMargin = 0.0!
        '
        'DstPluginSetting1
        '
        Me.DstPluginSetting1.DataSetName = "dstPluginSetting"
        Me.DstPluginSetting1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabMessage
        '
        tabMessage.Dock = System.Windows.Forms.DockStyle.Left
        tabMessage.Location = New System.Drawing.Point(0, 56)
        tabMessage.Name = "tabMessage"
        tabMessage.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        tabMessage.Size = New System.Drawing.Size(200, 409)
        tabMessage.TabIndex = 3
        tabMessage.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        tabMessage.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OneNote2007
        '
        'UiTabPage1
        '
        UiTabPage1.Controls.Add(UcGroupBox1)
        UiTabPage1.Location = New System.Drawing.Point(1, 20)
        UiTabPage1.Name = "UiTabPage1"
        UiTabPage1.Size = New System.Drawing.Size(198, 388)
        UiTabPage1.Text = "New Tab"
        '
        'UcGroupBox1
        '
        UcGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        UcGroupBox1.BackColor = System.Drawing.Color.Transparent
        UcGroupBox1.Controls.Add(lblStep6)
        UcGroupBox1.Controls.Add(lblStep5)
        UcGroupBox1.Controls.Add(lblStep4)
        UcGroupBox1.Controls.Add(lblStep3)
        UcGroupBox1.Controls.Add(lblStep2)
        UcGroupBox1.Controls.Add(lblStep1)
        UcGroupBox1.FadeIn = False
        UcGroupBox1.Location = New System.Drawing.Point(3, 3)
        UcGroupBox1.MinimumHeight = 100
        UcGroupBox1.MinimumWidth = 200
        UcGroupBox1.Name = "UcGroupBox1"
        UcGroupBox1.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcGroupBox1.Size = New System.Drawing.Size(192, 382)
        UcGroupBox1.SizeStep = 2
        UcGroupBox1.TabIndex = 0
        UcGroupBox1.Text = "ステップ"
        UcGroupBox1.TimeStep = 100
        UcGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblStep6
        '
        lblStep6.AutoSize = True
        lblStep6.Location = New System.Drawing.Point(8, 101)
        lblStep6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblStep6.Name = "lblStep6"
        lblStep6.Size = New System.Drawing.Size(29, 12)
        lblStep6.TabIndex = 5
        lblStep6.Text = "登録"
        '
        'lblStep5
        '
        lblStep5.AutoSize = True
        lblStep5.Location = New System.Drawing.Point(8, 85)
        lblStep5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblStep5.Name = "lblStep5"
        lblStep5.Size = New System.Drawing.Size(53, 12)
        lblStep5.TabIndex = 4
        lblStep5.Text = "数量反映"
        '
        'lblStep4
        '
        lblStep4.AutoSize = True
        lblStep4.Location = New System.Drawing.Point(8, 69)
        lblStep4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblStep4.Name = "lblStep4"
        lblStep4.Size = New System.Drawing.Size(53, 12)
        lblStep4.TabIndex = 3
        lblStep4.Text = "数量計算"
        '
        'lblStep3
        '
        lblStep3.AutoSize = True
        lblStep3.Location = New System.Drawing.Point(8, 53)
        lblStep3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblStep3.Name = "lblStep3"
        lblStep3.Size = New System.Drawing.Size(147, 12)
        lblStep3.TabIndex = 2
        lblStep3.Text = "項目突合せ（機械運転単価）"
        '
        'lblStep2
        '
        lblStep2.AutoSize = True
        lblStep2.Location = New System.Drawing.Point(8, 37)
        lblStep2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblStep2.Name = "lblStep2"
        lblStep2.Size = New System.Drawing.Size(111, 12)
        lblStep2.TabIndex = 1
        lblStep2.Text = "項目突合せ（材料費）"
        '
        'lblStep1
        '
        lblStep1.AutoSize = True
        lblStep1.Location = New System.Drawing.Point(8, 21)
        lblStep1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblStep1.Name = "lblStep1"
        lblStep1.Size = New System.Drawing.Size(111, 12)
        lblStep1.TabIndex = 0
        lblStep1.Text = "項目突合せ（労務費）"
        '
        'Panel2
        '
        Panel2.Controls.Add(UcButton5)
        Panel2.Controls.Add(btnCancel)
        Panel2.Controls.Add(btnNext)
        Panel2.Controls.Add(btnBack)
        Panel2.Controls.Add(btnOK)
        Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Panel2.Location = New System.Drawing.Point(0, 0)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(751, 56)
        Panel2.TabIndex = 5
        '
        'UcButton5
        '
        UcButton5.Dock = System.Windows.Forms.DockStyle.Fill
        UcButton5.DualText = Nothing
        UcButton5.DualTextFont = Nothing
        UcButton5.DualTextLocation = New System.Drawing.Point(0, 0)
        UcButton5.DummyButton = True
        UcButton5.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        UcButton5.ImageSize = New System.Drawing.Size(32, 32)
        UcButton5.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Top
        UcButton5.Location = New System.Drawing.Point(246, 0)
        UcButton5.Message = Nothing
        UcButton5.MessageLabelCommand = Nothing
        UcButton5.MessageObject = Nothing
        UcButton5.MessageToolStripStatusLabel = Nothing
        UcButton5.Name = "UcButton5"
        UcButton5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        UcButton5.Size = New System.Drawing.Size(423, 56)
        UcButton5.TabIndex = 4
        UcButton5.TabStop = False
        UcButton5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'btnCancel
        '
        btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        btnCancel.DualText = Nothing
        btnCancel.DualTextFont = Nothing
        btnCancel.DualTextLocation = New System.Drawing.Point(0, 0)
        btnCancel.DummyButton = False
        btnCancel.Icon = CType(resources.GetObject("btnCancel.Icon"), System.Drawing.Icon)
        btnCancel.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        btnCancel.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Top
        btnCancel.Location = New System.Drawing.Point(669, 0)
        btnCancel.Message = "編集内容をキャンセルします。"
        btnCancel.MessageLabelCommand = Nothing
        btnCancel.MessageObject = Nothing
        btnCancel.MessageToolStripStatusLabel = Nothing
        btnCancel.Name = "btnCancel"
        btnCancel.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        btnCancel.Size = New System.Drawing.Size(82, 56)
        btnCancel.TabIndex = 3
        btnCancel.Text = "キャンセル"
        btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'btnNext
        '
        btnNext.Dock = System.Windows.Forms.DockStyle.Left
        btnNext.DualText = Nothing
        btnNext.DualTextFont = Nothing
        btnNext.DualTextLocation = New System.Drawing.Point(0, 0)
        btnNext.DummyButton = False
        btnNext.Icon = CType(resources.GetObject("btnNext.Icon"), System.Drawing.Icon)
        btnNext.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        btnNext.ImageSize = New System.Drawing.Size(32, 32)
        btnNext.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Top
        btnNext.Location = New System.Drawing.Point(164, 0)
        btnNext.Message = "次のステップへ進みます。"
        btnNext.MessageLabelCommand = Nothing
        btnNext.MessageObject = Nothing
        btnNext.MessageToolStripStatusLabel = Nothing
        btnNext.Name = "btnNext"
        btnNext.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        btnNext.Size = New System.Drawing.Size(82, 56)
        btnNext.TabIndex = 2
        btnNext.Text = "次へ"
        btnNext.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'btnBack
        '
        btnBack.Dock = System.Windows.Forms.DockStyle.Left
        btnBack.DualText = Nothing
        btnBack.DualTextFont = Nothing
        btnBack.DualTextLocation = New System.Drawing.Point(0, 0)
        btnBack.DummyButton = False
        btnBack.Icon = CType(resources.GetObject("btnBack.Icon"), System.Drawing.Icon)
        btnBack.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        btnBack.ImageSize = New System.Drawing.Size(32, 32)
        btnBack.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Top
        btnBack.Location = New System.Drawing.Point(82, 0)
        btnBack.Message = "前のステップへ戻ります。"
        btnBack.MessageLabelCommand = Nothing
        btnBack.MessageObject = Nothing
        btnBack.MessageToolStripStatusLabel = Nothing
        btnBack.Name = "btnBack"
        btnBack.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        btnBack.Size = New System.Drawing.Size(82, 56)
        btnBack.TabIndex = 1
        btnBack.Text = "戻る"
        btnBack.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'btnOK
        '
        btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        btnOK.Dock = System.Windows.Forms.DockStyle.Left
        btnOK.DualText = Nothing
        btnOK.DualTextFont = Nothing
        btnOK.DualTextLocation = New System.Drawing.Point(0, 0)
        btnOK.DummyButton = False
        btnOK.Icon = CType(resources.GetObject("btnOK.Icon"), System.Drawing.Icon)
        btnOK.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        btnOK.ImageSize = New System.Drawing.Size(32, 32)
        btnOK.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Top
        btnOK.Location = New System.Drawing.Point(0, 0)
        btnOK.Message = "編集内容を登録します。"
        btnOK.MessageLabelCommand = Nothing
        btnOK.MessageObject = Nothing
        btnOK.MessageToolStripStatusLabel = Nothing
        btnOK.Name = "btnOK"
        btnOK.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        btnOK.Size = New System.Drawing.Size(82, 56)
        btnOK.TabIndex = 0
        btnOK.Text = "登録"
        btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'RibbonStatusBar1
        '
        RibbonStatusBar1.ImageSize = New System.Drawing.Size(16, 16)
        RibbonStatusBar1.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.lblMessage})
        RibbonStatusBar1.Location = New System.Drawing.Point(0, 465)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Black
        RibbonStatusBar1.Office2007CustomColor = System.Drawing.Color.Empty
        RibbonStatusBar1.ShowToolTips = False
        RibbonStatusBar1.Size = New System.Drawing.Size(751, 23)
        RibbonStatusBar1.SuperTipComponent.AutoPopDelay = 2000
        RibbonStatusBar1.SuperTipComponent.ImageList = Nothing
        RibbonStatusBar1.TabIndex = 2
        RibbonStatusBar1.Text = "RibbonStatusBar1"
        RibbonStatusBar1.UseCompatibleTextRendering = False
        '
        'lblMessage
        '
        lblMessage.Key = "lblMessage"
        lblMessage.Name = "LabelCommand1"
        lblMessage.SuperTipSettings.ImageListProvider = lblMessage
        lblMessage.Text = ""
        '
        'DstReverseCirculation1
        '
        Me.DstReverseCirculation1.DataSetName = "dstReverseCirculation"
        Me.DstReverseCirculation1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmPlugin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 488)
        Me.Controls.Add(Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(759, 522)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(759, 522)
        Me.MoveFocusNextKey = System.Windows.Forms.Keys.Enter
        Me.MoveFocusPrevKey = System.Windows.Forms.Keys.Escape
        Me.Name = "frmPlugin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmBasePlugin"
        CType(OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        CType(tabStep, System.ComponentModel.ISupportInitialize).EndInit()
        tabStep.ResumeLayout(False)
        tabJinkenhi.ResumeLayout(False)
        tabJinkenhi.PerformLayout()
        CType(UcGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox8.ResumeLayout(False)
        CType(UcGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox5.ResumeLayout(False)
        CType(UcGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox9.ResumeLayout(False)
        CType(UcGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox11.ResumeLayout(False)
        tabZairyohi.ResumeLayout(False)
        tabZairyohi.PerformLayout()
        CType(UcGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox6.ResumeLayout(False)
        tabUntentanka.ResumeLayout(False)
        tabUntentanka.PerformLayout()
        CType(UcGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox12.ResumeLayout(False)
        CType(UcGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox10.ResumeLayout(False)
        CType(UcGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox7.ResumeLayout(False)
        CType(UcGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox4.ResumeLayout(False)
        tabCalc.ResumeLayout(False)
        CType(UcGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox3.ResumeLayout(False)
        UcGroupBox3.PerformLayout()
        CType(UcGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox2.ResumeLayout(False)
        UcGroupBox2.PerformLayout()
        tabShowGrid.ResumeLayout(False)
        CType(UcGroupBox16, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox16.ResumeLayout(False)
        CType(grdSekoLineItem, System.ComponentModel.ISupportInitialize).EndInit()
        UiTabPage2.ResumeLayout(False)
        CType(UcGridEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DstPluginSetting1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(tabMessage, System.ComponentModel.ISupportInitialize).EndInit()
        tabMessage.ResumeLayout(False)
        UiTabPage1.ResumeLayout(False)
        CType(UcGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        UcGroupBox1.ResumeLayout(False)
        UcGroupBox1.PerformLayout()
        Panel2.ResumeLayout(False)
        CType(DstReverseCirculation1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
