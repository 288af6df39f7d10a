Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modifed using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents listView1 As System.Windows.Forms.ListView
    Friend WithEvents imageList1 As System.Windows.Forms.ImageList
    Friend WithEvents sbrRaised As System.Windows.Forms.StatusBarPanel
    Friend WithEvents listBox1 As System.Windows.Forms.ListBox
    Friend WithEvents listBox2 As System.Windows.Forms.ListBox
    Friend WithEvents sbrFlat As System.Windows.Forms.StatusBarPanel
    Friend WithEvents progressbar As System.Windows.Forms.ProgressBar
    Friend WithEvents comboEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents cmdDisabled As System.Windows.Forms.Button
    Friend WithEvents groupLabelled As System.Windows.Forms.GroupBox
    Friend WithEvents radioEnabled As System.Windows.Forms.RadioButton
    Friend WithEvents radioEnabledSelected As System.Windows.Forms.RadioButton
    Friend WithEvents groupUnlablled As System.Windows.Forms.GroupBox
    Friend WithEvents radioDisabledSelected As System.Windows.Forms.RadioButton
    Friend WithEvents radioDisabled As System.Windows.Forms.RadioButton
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents progressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents hScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents listView2 As System.Windows.Forms.ListView
    Friend WithEvents columnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents iml As System.Windows.Forms.ImageList
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkEnabledIndeterminate As System.Windows.Forms.CheckBox
    Friend WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents sbrSunken As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents tbbPushedDisabled As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPushed As System.Windows.Forms.ToolBarButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents tbbDisabled As System.Windows.Forms.ToolBarButton
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents tbbEnabled As System.Windows.Forms.ToolBarButton
    Friend WithEvents sbr As System.Windows.Forms.StatusBar
    Friend WithEvents cmdSelected As System.Windows.Forms.Button
    Friend WithEvents tabs As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents treeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents toolbar As System.Windows.Forms.ToolBar

    Friend WithEvents tbbPartialPushed As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSeparator As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbDropdown As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbDropdownDisabled As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbDropdownSelected As System.Windows.Forms.ToolBarButton
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents skinEngine1 As SkinEngine.SkinEngine
    Friend WithEvents cmdEnabled As System.Windows.Forms.Button

    Friend WithEvents comboDisabled As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim listViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Dim listViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Dim listViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 3)
        Dim listViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 0)
        Dim listViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 1)
        Dim listViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.String() {"listview item"}, 2)
        Me.skinEngine1 = New SkinEngine.SkinEngine()
        Me.listView1 = New System.Windows.Forms.ListView()
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.sbrRaised = New System.Windows.Forms.StatusBarPanel()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.listBox2 = New System.Windows.Forms.ListBox()
        Me.sbrFlat = New System.Windows.Forms.StatusBarPanel()
        Me.progressbar = New System.Windows.Forms.ProgressBar()
        Me.comboEnabled = New System.Windows.Forms.ComboBox()
        Me.cmdDisabled = New System.Windows.Forms.Button()
        Me.groupLabelled = New System.Windows.Forms.GroupBox()
        Me.radioEnabled = New System.Windows.Forms.RadioButton()
        Me.radioEnabledSelected = New System.Windows.Forms.RadioButton()
        Me.groupUnlablled = New System.Windows.Forms.GroupBox()
        Me.radioDisabledSelected = New System.Windows.Forms.RadioButton()
        Me.radioDisabled = New System.Windows.Forms.RadioButton()
        Me.label1 = New System.Windows.Forms.Label()
        Me.progressBar1 = New System.Windows.Forms.ProgressBar()
        Me.hScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.listView2 = New System.Windows.Forms.ListView()
        Me.columnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.columnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.iml = New System.Windows.Forms.ImageList(Me.components)
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.chkEnabledIndeterminate = New System.Windows.Forms.CheckBox()
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.sbrSunken = New System.Windows.Forms.StatusBarPanel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.tbbPushedDisabled = New System.Windows.Forms.ToolBarButton()
        Me.tbbPushed = New System.Windows.Forms.ToolBarButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.chkEnabled = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TrackBar6 = New System.Windows.Forms.TrackBar()
        Me.tbbDisabled = New System.Windows.Forms.ToolBarButton()
        Me.TrackBar5 = New System.Windows.Forms.TrackBar()
        Me.tbbEnabled = New System.Windows.Forms.ToolBarButton()
        Me.sbr = New System.Windows.Forms.StatusBar()
        Me.cmdSelected = New System.Windows.Forms.Button()
        Me.tabs = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.treeView1 = New System.Windows.Forms.TreeView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.toolbar = New System.Windows.Forms.ToolBar()
        Me.tbbPartialPushed = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator = New System.Windows.Forms.ToolBarButton()
        Me.tbbDropdown = New System.Windows.Forms.ToolBarButton()
        Me.tbbDropdownDisabled = New System.Windows.Forms.ToolBarButton()
        Me.tbbDropdownSelected = New System.Windows.Forms.ToolBarButton()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.cmdEnabled = New System.Windows.Forms.Button()
        Me.comboDisabled = New System.Windows.Forms.ComboBox()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        CType(Me.sbrRaised, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbrFlat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupLabelled.SuspendLayout()
        Me.groupUnlablled.SuspendLayout()
        CType(Me.sbrSunken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabs.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'skinEngine1
        '
        Me.skinEngine1.FileName = "..\\skins\\aqua.skin"
        Me.skinEngine1.LicenseKey = "demoonly"
        '
        'listView1
        '
        Me.listView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {listViewItem1, listViewItem2, listViewItem3, listViewItem4, listViewItem5, listViewItem6, listViewItem7, listViewItem8, listViewItem9, listViewItem10, listViewItem11, listViewItem12, listViewItem13, listViewItem14, listViewItem15, listViewItem16, listViewItem17, listViewItem18, listViewItem19, listViewItem20, listViewItem21, listViewItem22})
        Me.listView1.LargeImageList = Me.imageList1
        Me.listView1.Location = New System.Drawing.Point(490, 118)
        Me.listView1.Name = "listView1"
        Me.listView1.Size = New System.Drawing.Size(176, 92)
        Me.listView1.TabIndex = 99

        '
        'imageList1
        '
        Me.imageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.imageList1.ImageStream = CType(resources.GetObject("imageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'sbrRaised
        '
        Me.sbrRaised.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbrRaised.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.sbrRaised.Text = "Raised"
        Me.sbrRaised.Width = 222
        '
        'listBox1
        '
        Me.listBox1.Items.AddRange(New Object() {"text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item"})
        Me.listBox1.Location = New System.Drawing.Point(370, 38)
        Me.listBox1.MultiColumn = True
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(296, 69)
        Me.listBox1.TabIndex = 97
        '
        'listBox2
        '
        Me.listBox2.Items.AddRange(New Object() {"text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item", "text item"})
        Me.listBox2.Location = New System.Drawing.Point(372, 114)
        Me.listBox2.Name = "listBox2"
        Me.listBox2.Size = New System.Drawing.Size(100, 69)
        Me.listBox2.TabIndex = 98
        '
        'sbrFlat
        '
        Me.sbrFlat.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbrFlat.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbrFlat.Text = "Flat"
        Me.sbrFlat.Width = 222
        '
        'progressbar
        '
        Me.progressbar.Location = New System.Drawing.Point(240, 192)
        Me.progressbar.Maximum = 200
        Me.progressbar.Name = "progressbar"
        Me.progressbar.Size = New System.Drawing.Size(240, 23)
        Me.progressbar.TabIndex = 84
        Me.progressbar.Value = 100
        '
        'comboEnabled
        '
        Me.comboEnabled.Items.AddRange(New Object() {"Solrotix", "SkinEngine", "Technology"})
        Me.comboEnabled.Location = New System.Drawing.Point(8, 128)
        Me.comboEnabled.Name = "comboEnabled"
        Me.comboEnabled.Size = New System.Drawing.Size(88, 21)
        Me.comboEnabled.TabIndex = 81
        Me.comboEnabled.Text = "Enabled"
        '
        'cmdDisabled
        '
        Me.cmdDisabled.Enabled = False
        Me.cmdDisabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdDisabled.Location = New System.Drawing.Point(8, 64)
        Me.cmdDisabled.Name = "cmdDisabled"
        Me.cmdDisabled.Size = New System.Drawing.Size(88, 23)
        Me.cmdDisabled.TabIndex = 78
        Me.cmdDisabled.Text = "Disabled"
        '
        'groupLabelled
        '
        Me.groupLabelled.Controls.Add(Me.radioEnabled)
        Me.groupLabelled.Controls.Add(Me.radioEnabledSelected)
        Me.groupLabelled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.groupLabelled.Location = New System.Drawing.Point(104, 32)
        Me.groupLabelled.Name = "groupLabelled"
        Me.groupLabelled.Size = New System.Drawing.Size(128, 72)
        Me.groupLabelled.TabIndex = 79
        Me.groupLabelled.TabStop = False
        Me.groupLabelled.Text = "Group box"
        '
        'radioEnabled
        '
        Me.radioEnabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.radioEnabled.Location = New System.Drawing.Point(8, 16)
        Me.radioEnabled.Name = "radioEnabled"
        Me.radioEnabled.TabIndex = 16
        Me.radioEnabled.Text = "Enabled"
        '
        'radioEnabledSelected
        '
        Me.radioEnabledSelected.Checked = True
        Me.radioEnabledSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.radioEnabledSelected.Location = New System.Drawing.Point(8, 40)
        Me.radioEnabledSelected.Name = "radioEnabledSelected"
        Me.radioEnabledSelected.TabIndex = 17
        Me.radioEnabledSelected.TabStop = True
        Me.radioEnabledSelected.Text = "Enabled Selected"
        '
        'groupUnlablled
        '
        Me.groupUnlablled.Controls.Add(Me.radioDisabledSelected)
        Me.groupUnlablled.Controls.Add(Me.radioDisabled)
        Me.groupUnlablled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.groupUnlablled.Location = New System.Drawing.Point(104, 112)
        Me.groupUnlablled.Name = "groupUnlablled"
        Me.groupUnlablled.Size = New System.Drawing.Size(128, 72)
        Me.groupUnlablled.TabIndex = 80
        Me.groupUnlablled.TabStop = False
        Me.groupUnlablled.Text = "Disabled"
        '
        'radioDisabledSelected
        '
        Me.radioDisabledSelected.Checked = True

        Me.radioDisabledSelected.Enabled = False
        Me.radioDisabledSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.radioDisabledSelected.Location = New System.Drawing.Point(8, 40)
        Me.radioDisabledSelected.Name = "radioDisabledSelected"
        Me.radioDisabledSelected.Size = New System.Drawing.Size(112, 24)
        Me.radioDisabledSelected.TabIndex = 19
        Me.radioDisabledSelected.TabStop = True
        Me.radioDisabledSelected.Text = "Disabled Selected"
        '
        'radioDisabled
        '
        Me.radioDisabled.Enabled = False
        Me.radioDisabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.radioDisabled.Location = New System.Drawing.Point(8, 16)
        Me.radioDisabled.Name = "radioDisabled"
        Me.radioDisabled.TabIndex = 18
        Me.radioDisabled.Text = "Disabled"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.label1.Location = New System.Drawing.Point(20, 390)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(97, 16)
        Me.label1.TabIndex = 104
        Me.label1.Text = "Change skin HUE:"
        '
        'progressBar1
        '
        Me.progressBar1.Location = New System.Drawing.Point(302, 384)
        Me.progressBar1.Name = "progressBar1"
        Me.progressBar1.Size = New System.Drawing.Size(192, 12)
        Me.progressBar1.TabIndex = 103
        Me.progressBar1.Value = 44
        '
        'hScrollBar1
        '
        Me.hScrollBar1.Location = New System.Drawing.Point(302, 360)
        Me.hScrollBar1.Name = "hScrollBar1"
        Me.hScrollBar1.Size = New System.Drawing.Size(190, 16)
        Me.hScrollBar1.TabIndex = 102
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(22, 350)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(204, 20)
        Me.textBox1.TabIndex = 101
        Me.textBox1.Text = "textBox1"
        '
        'listView2
        '
        Me.listView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader1, Me.columnHeader2})
        Me.listView2.Items.AddRange(New System.Windows.Forms.ListViewItem() {listViewItem23, listViewItem24, listViewItem25, listViewItem26, listViewItem27, listViewItem28, listViewItem29, listViewItem30, listViewItem31, listViewItem32})
        Me.listView2.LargeImageList = Me.imageList1
        Me.listView2.Location = New System.Drawing.Point(504, 226)
        Me.listView2.Name = "listView2"
        Me.listView2.Size = New System.Drawing.Size(160, 188)
        Me.listView2.SmallImageList = Me.iml
        Me.listView2.TabIndex = 100
        Me.listView2.View = System.Windows.Forms.View.Details
        '
        'columnHeader1
        '
        Me.columnHeader1.Width = 100
        '
        'iml
        '
        Me.iml.ColorDepth = System.Windows.Forms.ColorDepth.Depth4Bit
        Me.iml.ImageSize = New System.Drawing.Size(16, 16)
        Me.iml.ImageStream = CType(resources.GetObject("iml.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.iml.TransparentColor = System.Drawing.Color.Magenta
        '
        'CheckBox3
        '
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox3.Location = New System.Drawing.Point(240, 136)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(120, 24)
        Me.CheckBox3.TabIndex = 95
        Me.CheckBox3.Text = "Disabled Selected"
        '
        'openFileDialog1
        '
        Me.openFileDialog1.Filter = "All Skins|*.skin;*.msstyles"
        '
        'chkEnabledIndeterminate
        '
        Me.chkEnabledIndeterminate.Checked = True
        Me.chkEnabledIndeterminate.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkEnabledIndeterminate.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnabledIndeterminate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEnabledIndeterminate.Location = New System.Drawing.Point(240, 88)
        Me.chkEnabledIndeterminate.Name = "chkEnabledIndeterminate"
        Me.chkEnabledIndeterminate.Size = New System.Drawing.Size(120, 24)
        Me.chkEnabledIndeterminate.TabIndex = 93
        Me.chkEnabledIndeterminate.Text = "Enabled Inbetween"
        Me.chkEnabledIndeterminate.ThreeState = True
        '
        'timer
        '
        Me.timer.Enabled = True
        Me.timer.Interval = 30
        '
        'sbrSunken
        '
        Me.sbrSunken.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbrSunken.Text = "Sunken"
        Me.sbrSunken.Width = 222
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox2.Location = New System.Drawing.Point(240, 160)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(120, 24)
        Me.CheckBox2.TabIndex = 96
        Me.CheckBox2.Text = "Disabled Inbetween"
        Me.CheckBox2.ThreeState = True
        '
        'tbbPushedDisabled
        '
        Me.tbbPushedDisabled.Enabled = False
        Me.tbbPushedDisabled.ImageIndex = 0
        Me.tbbPushedDisabled.Pushed = True
        Me.tbbPushedDisabled.ToolTipText = "Pushed, Disabled"
        '
        'tbbPushed
        '
        Me.tbbPushed.ImageIndex = 0
        Me.tbbPushed.Pushed = True
        Me.tbbPushed.ToolTipText = "Pushed"
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox1.Location = New System.Drawing.Point(240, 64)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(120, 24)
        Me.CheckBox1.TabIndex = 92
        Me.CheckBox1.Text = "Enabled Selected"
        '
        'chkEnabled
        '
        Me.chkEnabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEnabled.Location = New System.Drawing.Point(240, 40)
        Me.chkEnabled.Name = "chkEnabled"
        Me.chkEnabled.Size = New System.Drawing.Size(120, 24)
        Me.chkEnabled.TabIndex = 91
        Me.chkEnabled.Text = "Enabled"
        '
        'CheckBox4
        '
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox4.Location = New System.Drawing.Point(240, 112)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(120, 24)
        Me.CheckBox4.TabIndex = 94
        Me.CheckBox4.Text = "Disabled"
        '
        'TrackBar6
        '
        Me.TrackBar6.AutoSize = False
        Me.TrackBar6.Location = New System.Drawing.Point(358, 258)
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(128, 40)
        Me.TrackBar6.TabIndex = 90
        Me.TrackBar6.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar6.Value = 5
        '
        'tbbDisabled
        '
        Me.tbbDisabled.Enabled = False
        Me.tbbDisabled.ImageIndex = 0
        Me.tbbDisabled.ToolTipText = "Disabled"
        '
        'TrackBar5
        '
        Me.TrackBar5.AutoSize = False
        Me.TrackBar5.Location = New System.Drawing.Point(358, 304)
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(136, 36)
        Me.TrackBar5.TabIndex = 89
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar5.Value = 10
        '
        'tbbEnabled
        '
        Me.tbbEnabled.ImageIndex = 0
        Me.tbbEnabled.ToolTipText = "Enabled"
        '
        'sbr
        '
        Me.sbr.Location = New System.Drawing.Point(0, 434)
        Me.sbr.Name = "sbr"
        Me.sbr.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbrSunken, Me.sbrFlat, Me.sbrRaised})
        Me.sbr.ShowPanels = True
        Me.sbr.Size = New System.Drawing.Size(682, 22)
        Me.sbr.TabIndex = 74
        Me.sbr.Text = "sbr"
        '
        'cmdSelected
        '
        Me.cmdSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSelected.Location = New System.Drawing.Point(8, 96)
        Me.cmdSelected.Name = "cmdSelected"
        Me.cmdSelected.Size = New System.Drawing.Size(88, 23)
        Me.cmdSelected.TabIndex = 77
        Me.cmdSelected.Text = "Selected"
        '
        'tabs
        '
        Me.tabs.Controls.Add(Me.TabPage2)
        Me.tabs.Controls.Add(Me.TabPage3)
        Me.tabs.Location = New System.Drawing.Point(8, 192)
        Me.tabs.Name = "tabs"
        Me.tabs.SelectedIndex = 0
        Me.tabs.Size = New System.Drawing.Size(224, 144)
        Me.tabs.TabIndex = 83
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.treeView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(216, 118)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SkinEngine"
        '
        'treeView1
        '
        Me.treeView1.ImageList = Me.iml
        Me.treeView1.Location = New System.Drawing.Point(18, 12)
        Me.treeView1.Name = "treeView1"
        Me.treeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Item", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Item")}), New System.Windows.Forms.TreeNode("Item", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Item")}), New System.Windows.Forms.TreeNode("Node0"), New System.Windows.Forms.TreeNode("Node1"), New System.Windows.Forms.TreeNode("Node2"), New System.Windows.Forms.TreeNode("Node3"), New System.Windows.Forms.TreeNode("Node4"), New System.Windows.Forms.TreeNode("Node5"), New System.Windows.Forms.TreeNode("Node6", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node10"), New System.Windows.Forms.TreeNode("Node11"), New System.Windows.Forms.TreeNode("Node12"), New System.Windows.Forms.TreeNode("Node13", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node14", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node15", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node16", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node17")})})})}), New System.Windows.Forms.TreeNode("Node7"), New System.Windows.Forms.TreeNode("Node8")}), New System.Windows.Forms.TreeNode("Node9")})
        Me.treeView1.Size = New System.Drawing.Size(178, 96)
        Me.treeView1.TabIndex = 64
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(216, 118)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Technology"
        Me.TabPage3.Visible = False
        '
        'toolbar
        '
        Me.toolbar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbEnabled, Me.tbbDisabled, Me.tbbPushed, Me.tbbPushedDisabled, Me.tbbPartialPushed, Me.tbbSeparator, Me.tbbDropdown, Me.tbbDropdownDisabled, Me.tbbDropdownSelected})
        Me.toolbar.ButtonSize = New System.Drawing.Size(24, 23)
        Me.toolbar.DropDownArrows = True
        Me.toolbar.ImageList = Me.iml
        Me.toolbar.Location = New System.Drawing.Point(0, 0)
        Me.toolbar.Name = "toolbar"
        Me.toolbar.ShowToolTips = True
        Me.toolbar.Size = New System.Drawing.Size(682, 29)
        Me.toolbar.TabIndex = 75
        '
        'tbbPartialPushed
        '
        Me.tbbPartialPushed.ImageIndex = 0
        Me.tbbPartialPushed.PartialPush = True
        Me.tbbPartialPushed.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbPartialPushed.ToolTipText = "Partially Pushed"
        '
        'tbbSeparator
        '
        Me.tbbSeparator.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbDropdown
        '
        Me.tbbDropdown.ImageIndex = 0
        Me.tbbDropdown.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbbDropdown.ToolTipText = "Dropdown"
        '
        'tbbDropdownDisabled
        '
        Me.tbbDropdownDisabled.Enabled = False
        Me.tbbDropdownDisabled.ImageIndex = 0
        Me.tbbDropdownDisabled.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbbDropdownDisabled.ToolTipText = "Dropdown, Disabled"
        '
        'tbbDropdownSelected
        '
        Me.tbbDropdownSelected.ImageIndex = 0
        Me.tbbDropdownSelected.Pushed = True
        Me.tbbDropdownSelected.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbbDropdownSelected.ToolTipText = "Dropdown, Selected"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Location = New System.Drawing.Point(242, 224)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(30, 104)
        Me.TrackBar1.TabIndex = 85
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.Location = New System.Drawing.Point(276, 224)
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(34, 104)
        Me.TrackBar2.TabIndex = 86
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar2.Value = 5
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.Location = New System.Drawing.Point(312, 224)
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(36, 104)
        Me.TrackBar3.TabIndex = 87
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar3.Value = 10
        '
        'cmdEnabled
        '
        Me.cmdEnabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdEnabled.Location = New System.Drawing.Point(8, 32)
        Me.cmdEnabled.Name = "cmdEnabled"
        Me.cmdEnabled.Size = New System.Drawing.Size(88, 23)
        Me.cmdEnabled.TabIndex = 76
        Me.cmdEnabled.Text = "Open Skin..."
        '
        'comboDisabled
        '
        Me.comboDisabled.Enabled = False
        Me.comboDisabled.Location = New System.Drawing.Point(8, 160)
        Me.comboDisabled.Name = "comboDisabled"
        Me.comboDisabled.Size = New System.Drawing.Size(88, 21)
        Me.comboDisabled.TabIndex = 82
        Me.comboDisabled.Text = "Disabled"
        '
        'TrackBar4
        '
        Me.TrackBar4.AutoSize = False
        Me.TrackBar4.Location = New System.Drawing.Point(128, 382)
        Me.TrackBar4.Maximum = 255
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(136, 28)
        Me.TrackBar4.TabIndex = 88
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(682, 456)
        Me.Controls.Add(Me.cmdDisabled)
        Me.Controls.Add(Me.groupLabelled)
        Me.Controls.Add(Me.groupUnlablled)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.progressBar1)
        Me.Controls.Add(Me.hScrollBar1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.listView2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.chkEnabledIndeterminate)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.chkEnabled)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.TrackBar6)
        Me.Controls.Add(Me.TrackBar5)
        Me.Controls.Add(Me.sbr)
        Me.Controls.Add(Me.cmdSelected)
        Me.Controls.Add(Me.tabs)
        Me.Controls.Add(Me.toolbar)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.TrackBar2)
        Me.Controls.Add(Me.TrackBar3)
        Me.Controls.Add(Me.cmdEnabled)
        Me.Controls.Add(Me.comboDisabled)
        Me.Controls.Add(Me.TrackBar4)
        Me.Controls.Add(Me.listView1)
        Me.Controls.Add(Me.listBox1)
        Me.Controls.Add(Me.listBox2)
        Me.Controls.Add(Me.progressbar)
        Me.Controls.Add(Me.comboEnabled)
        Me.Name = "Form1"
        Me.Text = "SkinEngine VB.NET"
        CType(Me.sbrRaised, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbrFlat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupLabelled.ResumeLayout(False)
        Me.groupUnlablled.ResumeLayout(False)
        CType(Me.sbrSunken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabs.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
