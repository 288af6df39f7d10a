/*
 * Builds a demo window that shows standard Windows Forms controls in enabled, disabled, selected
 * and in-between states so that a SkinEngine component can restyle them. The constructor runs
 * InitializeComponent, which creates every control, sets its properties, wires the event handlers
 * and adds the controls to the form. The handlers share skinEngine1: the Open Skin button loads a
 * chosen skin file into it, the hue slider passes its value to it, and closing the form shuts the
 * engine down. A further button opens Form2 windows.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using SkinEngine;

namespace dotnet_cs
{
	/// <summary>
	/// Form1 Class.
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// This component is not added to components, so Dispose does not release it. Its shutdown
		/// happens in Form1_Closed.
		/// </summary>
		private SkinEngine.SkinEngine skinEngine1;
		
		/// <summary>
		/// The nine toolbar buttons are added to toolbar in declaration order, with tbbSeparator
		/// sixth, and every button except the separator shows image 0 of iml.
		/// </summary>
		internal System.Windows.Forms.ToolBarButton tbbEnabled;
		internal System.Windows.Forms.ToolBarButton tbbDisabled;
		internal System.Windows.Forms.ToolBar toolbar;
		internal System.Windows.Forms.ToolBarButton tbbPushed;
		internal System.Windows.Forms.ToolBarButton tbbPushedDisabled;
		internal System.Windows.Forms.ToolBarButton tbbPartialPushed;
		internal System.Windows.Forms.ToolBarButton tbbSeparator;
		internal System.Windows.Forms.ToolBarButton tbbDropdown;
		internal System.Windows.Forms.ToolBarButton tbbDropdownDisabled;
		internal System.Windows.Forms.ToolBarButton tbbDropdownSelected;
		/// <summary>
		/// Holds 16 by 16 images read from the form's resources, with magenta drawn as transparent;
		/// toolbar, treeView1 and the small icons of listView2 all draw from it.
		/// </summary>
		internal System.Windows.Forms.ImageList iml;
		internal System.Windows.Forms.StatusBarPanel sbrFlat;
		internal System.Windows.Forms.StatusBarPanel sbrRaised;
		internal System.Windows.Forms.StatusBarPanel sbrSunken;
		internal System.Windows.Forms.CheckBox CheckBox2;
		internal System.Windows.Forms.CheckBox CheckBox3;
		internal System.Windows.Forms.Timer timer;
		internal System.Windows.Forms.CheckBox chkEnabledIndeterminate;
		internal System.Windows.Forms.CheckBox CheckBox1;
		internal System.Windows.Forms.CheckBox CheckBox4;
		internal System.Windows.Forms.CheckBox chkEnabled;
		internal System.Windows.Forms.TrackBar TrackBar6;
		internal System.Windows.Forms.TrackBar TrackBar5;
		internal System.Windows.Forms.StatusBar sbr;
		internal System.Windows.Forms.Button cmdSelected;
		internal System.Windows.Forms.TabControl tabs;
		internal System.Windows.Forms.TabPage TabPage2;
		internal System.Windows.Forms.TabPage TabPage3;
		internal System.Windows.Forms.ComboBox comboDisabled;
		/// <summary>
		/// Hue slider whose Scroll event is wired to TrackBar4_Scroll; cmdEnabled_Click moves it
		/// back to 0 after each skin it loads.
		/// </summary>
		internal System.Windows.Forms.TrackBar TrackBar4;
		internal System.Windows.Forms.TrackBar TrackBar1;
		internal System.Windows.Forms.TrackBar TrackBar2;
		internal System.Windows.Forms.TrackBar TrackBar3;
		internal System.Windows.Forms.ProgressBar progressbar;
		internal System.Windows.Forms.ComboBox comboEnabled;
		internal System.Windows.Forms.Button cmdDisabled;
		internal System.Windows.Forms.Button cmdEnabled;
		internal System.Windows.Forms.GroupBox groupLabelled;
		internal System.Windows.Forms.RadioButton radioEnabled;
		internal System.Windows.Forms.RadioButton radioEnabledSelected;
		internal System.Windows.Forms.GroupBox groupUnlablled;
		internal System.Windows.Forms.RadioButton radioDisabledSelected;
		internal System.Windows.Forms.RadioButton radioDisabled;
		private System.Windows.Forms.ListBox listBox1;
		private System.Windows.Forms.TreeView treeView1;
		private System.Windows.Forms.ListBox listBox2;
		private System.Windows.Forms.ListView listView1;
		/// <summary>
		/// Supplies 32 by 32 large icons to both list views, whose items refer to image indexes 0
		/// to 3 in it.
		/// </summary>
		private System.Windows.Forms.ImageList imageList1;
		private System.Windows.Forms.ListView listView2;
		private System.Windows.Forms.ColumnHeader columnHeader1;
		private System.Windows.Forms.ColumnHeader columnHeader2;
		private System.Windows.Forms.TextBox textBox1;
		private System.Windows.Forms.HScrollBar hScrollBar1;
		private System.Windows.Forms.ProgressBar progressBar1;
		/// <summary>
		/// Its filter shows .skin and .msstyles files under one entry, and the chosen path is
		/// passed directly to LoadSkinFile.
		/// </summary>
		private System.Windows.Forms.OpenFileDialog openFileDialog1;
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.Button button1;
		/// <summary>
		/// Owns iml, timer and imageList1, which were created with this container, so Dispose
		/// releases them along with it.
		/// </summary>
		private System.ComponentModel.IContainer components;
		
		/// <summary>
		/// Controls exist only after InitializeComponent returns, so no code in this class may
		/// touch them before that call.
		/// </summary>
		public Form1()
		{
			//
			// Required for Windows Form Designer support
			//
			InitializeComponent();
		}
		
		/// <summary> 
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// Components are released only on explicit disposal and not from the finalizer, where
			// the managed objects they refer to may already be gone.
			if( disposing )
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}
		
		#region Windows Form Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form1));
			System.Windows.Forms.ListViewItem listViewItem121 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem122 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem123 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem124 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem125 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem126 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem127 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem128 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem129 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem130 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem131 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem132 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem133 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem134 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem135 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem136 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem137 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem138 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem139 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem140 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem141 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem142 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem143 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem144 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem145 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem146 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem147 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem148 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem149 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem150 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem151 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem152 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem153 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem154 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem155 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem156 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem157 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem158 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem159 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem160 = new System.Windows.Forms.ListViewItem("listview item", 2);
			System.Windows.Forms.ListViewItem listViewItem161 = new System.Windows.Forms.ListViewItem("listview item", 3);
			System.Windows.Forms.ListViewItem listViewItem162 = new System.Windows.Forms.ListViewItem("listview item", 0);
			System.Windows.Forms.ListViewItem listViewItem163 = new System.Windows.Forms.ListViewItem("listview item", 1);
			System.Windows.Forms.ListViewItem listViewItem164 = new System.Windows.Forms.ListViewItem("listview item", 2);
			this.skinEngine1 = new SkinEngine.SkinEngine();
			this.tbbEnabled = new System.Windows.Forms.ToolBarButton();
			this.tbbDisabled = new System.Windows.Forms.ToolBarButton();
			this.toolbar = new System.Windows.Forms.ToolBar();
			this.tbbPushed = new System.Windows.Forms.ToolBarButton();
			this.tbbPushedDisabled = new System.Windows.Forms.ToolBarButton();
			this.tbbPartialPushed = new System.Windows.Forms.ToolBarButton();
			this.tbbSeparator = new System.Windows.Forms.ToolBarButton();
			this.tbbDropdown = new System.Windows.Forms.ToolBarButton();
			this.tbbDropdownDisabled = new System.Windows.Forms.ToolBarButton();
			this.tbbDropdownSelected = new System.Windows.Forms.ToolBarButton();
			this.iml = new System.Windows.Forms.ImageList(this.components);
			this.sbrFlat = new System.Windows.Forms.StatusBarPanel();
			this.sbrRaised = new System.Windows.Forms.StatusBarPanel();
			this.sbrSunken = new System.Windows.Forms.StatusBarPanel();
			this.CheckBox2 = new System.Windows.Forms.CheckBox();
			this.CheckBox3 = new System.Windows.Forms.CheckBox();
			this.timer = new System.Windows.Forms.Timer(this.components);
			this.chkEnabledIndeterminate = new System.Windows.Forms.CheckBox();
			this.CheckBox1 = new System.Windows.Forms.CheckBox();
			this.CheckBox4 = new System.Windows.Forms.CheckBox();
			this.chkEnabled = new System.Windows.Forms.CheckBox();
			this.TrackBar6 = new System.Windows.Forms.TrackBar();
			this.TrackBar5 = new System.Windows.Forms.TrackBar();
			this.sbr = new System.Windows.Forms.StatusBar();
			this.cmdSelected = new System.Windows.Forms.Button();
			this.tabs = new System.Windows.Forms.TabControl();
			this.TabPage2 = new System.Windows.Forms.TabPage();
			this.treeView1 = new System.Windows.Forms.TreeView();
			this.TabPage3 = new System.Windows.Forms.TabPage();
			this.comboDisabled = new System.Windows.Forms.ComboBox();
			this.TrackBar4 = new System.Windows.Forms.TrackBar();
			this.TrackBar1 = new System.Windows.Forms.TrackBar();
			this.TrackBar2 = new System.Windows.Forms.TrackBar();
			this.TrackBar3 = new System.Windows.Forms.TrackBar();
			this.progressbar = new System.Windows.Forms.ProgressBar();
			this.comboEnabled = new System.Windows.Forms.ComboBox();
			this.cmdDisabled = new System.Windows.Forms.Button();
			this.cmdEnabled = new System.Windows.Forms.Button();
			this.groupLabelled = new System.Windows.Forms.GroupBox();
			this.radioEnabled = new System.Windows.Forms.RadioButton();
			this.radioEnabledSelected = new System.Windows.Forms.RadioButton();
			this.groupUnlablled = new System.Windows.Forms.GroupBox();
			this.radioDisabledSelected = new System.Windows.Forms.RadioButton();
			this.radioDisabled = new System.Windows.Forms.RadioButton();
			this.listBox1 = new System.Windows.Forms.ListBox();
			this.listBox2 = new System.Windows.Forms.ListBox();
			this.listView1 = new System.Windows.Forms.ListView();
			this.imageList1 = new System.Windows.Forms.ImageList(this.components);
			this.listView2 = new System.Windows.Forms.ListView();
			this.columnHeader1 = new System.Windows.Forms.ColumnHeader();
			this.columnHeader2 = new System.Windows.Forms.ColumnHeader();
			this.textBox1 = new System.Windows.Forms.TextBox();
			this.hScrollBar1 = new System.Windows.Forms.HScrollBar();
			this.progressBar1 = new System.Windows.Forms.ProgressBar();
			this.openFileDialog1 = new System.Windows.Forms.OpenFileDialog();
			this.label1 = new System.Windows.Forms.Label();
			this.button1 = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.sbrFlat)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.sbrRaised)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.sbrSunken)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar6)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar5)).BeginInit();
			this.tabs.SuspendLayout();
			this.TabPage2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar4)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar2)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar3)).BeginInit();
			this.groupLabelled.SuspendLayout();
			this.groupUnlablled.SuspendLayout();
			this.SuspendLayout();
			// 
			// skinEngine1
			// 
			this.skinEngine1.FileName = "..\\\\skins\\\\aqua.skin";
			this.skinEngine1.LicenseKey = "demo";
			// 
			// tbbEnabled
			// 
			this.tbbEnabled.ImageIndex = 0;
			this.tbbEnabled.ToolTipText = "Enabled";
			// 
			// tbbDisabled
			// 
			this.tbbDisabled.Enabled = false;
			this.tbbDisabled.ImageIndex = 0;
			this.tbbDisabled.ToolTipText = "Disabled";
			// 
			// toolbar
			// 
			this.toolbar.ButtonSize = new System.Drawing.Size(24, 23);
			this.toolbar.Buttons.AddRange(new System.Windows.Forms.ToolBarButton[] {
																						this.tbbEnabled,
																						this.tbbDisabled,
																						this.tbbPushed,
																						this.tbbPushedDisabled,
																						this.tbbPartialPushed,
																						this.tbbSeparator,
																						this.tbbDropdown,
																						this.tbbDropdownDisabled,
																						this.tbbDropdownSelected});
			this.toolbar.DropDownArrows = true;
			this.toolbar.ImageList = this.iml;
			this.toolbar.Location = new System.Drawing.Point(0, 0);
			this.toolbar.Name = "toolbar";
			this.toolbar.ShowToolTips = true;
			this.toolbar.Size = new System.Drawing.Size(682, 29);
			this.toolbar.TabIndex = 40;
			// 
			// tbbPushed
			// 
			this.tbbPushed.ImageIndex = 0;
			this.tbbPushed.Pushed = true;
			this.tbbPushed.ToolTipText = "Pushed";
			// 
			// tbbPushedDisabled
			// 
			this.tbbPushedDisabled.Enabled = false;
			this.tbbPushedDisabled.ImageIndex = 0;
			this.tbbPushedDisabled.Pushed = true;
			this.tbbPushedDisabled.ToolTipText = "Pushed, Disabled";
			// 
			// tbbPartialPushed
			// 
			this.tbbPartialPushed.ImageIndex = 0;
			this.tbbPartialPushed.PartialPush = true;
			this.tbbPartialPushed.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton;
			this.tbbPartialPushed.ToolTipText = "Partially Pushed";
			// 
			// tbbSeparator
			// 
			this.tbbSeparator.Style = System.Windows.Forms.ToolBarButtonStyle.Separator;
			// 
			// tbbDropdown
			// 
			this.tbbDropdown.ImageIndex = 0;
			this.tbbDropdown.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton;
			this.tbbDropdown.ToolTipText = "Dropdown";
			// 
			// tbbDropdownDisabled
			// 
			this.tbbDropdownDisabled.Enabled = false;
			this.tbbDropdownDisabled.ImageIndex = 0;
			this.tbbDropdownDisabled.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton;
			this.tbbDropdownDisabled.ToolTipText = "Dropdown, Disabled";
			// 
			// tbbDropdownSelected
			// 
			this.tbbDropdownSelected.ImageIndex = 0;
			this.tbbDropdownSelected.Pushed = true;
			this.tbbDropdownSelected.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton;
			this.tbbDropdownSelected.ToolTipText = "Dropdown, Selected";
			// 
			// iml
			// 
			this.iml.ColorDepth = System.Windows.Forms.ColorDepth.Depth4Bit;
			this.iml.ImageSize = new System.Drawing.Size(16, 16);
			this.iml.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("iml.ImageStream")));
			this.iml.TransparentColor = System.Drawing.Color.Magenta;
			// 
			// sbrFlat
			// 
			this.sbrFlat.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring;
			this.sbrFlat.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None;
			this.sbrFlat.Text = "Flat";
			this.sbrFlat.Width = 222;
			// 
			// sbrRaised
			// 
			this.sbrRaised.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring;
			this.sbrRaised.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised;
			this.sbrRaised.Text = "Raised";
			this.sbrRaised.Width = 222;
			// 
			// sbrSunken
			// 
			this.sbrSunken.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring;
			this.sbrSunken.Text = "Sunken";
			this.sbrSunken.Width = 222;
			// 
			// CheckBox2
			// 
			this.CheckBox2.Checked = true;
			this.CheckBox2.CheckState = System.Windows.Forms.CheckState.Indeterminate;
			this.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default;
			this.CheckBox2.Enabled = false;
			this.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.CheckBox2.Location = new System.Drawing.Point(240, 160);
			this.CheckBox2.Name = "CheckBox2";
			this.CheckBox2.Size = new System.Drawing.Size(120, 24);
			this.CheckBox2.TabIndex = 62;
			this.CheckBox2.Text = "Disabled Inbetween";
			this.CheckBox2.ThreeState = true;
			// 
			// CheckBox3
			// 
			this.CheckBox3.Checked = true;
			this.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked;
			this.CheckBox3.Enabled = false;
			this.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.CheckBox3.Location = new System.Drawing.Point(240, 136);
			this.CheckBox3.Name = "CheckBox3";
			this.CheckBox3.Size = new System.Drawing.Size(120, 24);
			this.CheckBox3.TabIndex = 61;
			this.CheckBox3.Text = "Disabled Selected";
			// 
			// timer
			// 
			this.timer.Enabled = true;
			this.timer.Interval = 30;
			// 
			// chkEnabledIndeterminate
			// 
			this.chkEnabledIndeterminate.Checked = true;
			this.chkEnabledIndeterminate.CheckState = System.Windows.Forms.CheckState.Indeterminate;
			this.chkEnabledIndeterminate.Cursor = System.Windows.Forms.Cursors.Default;
			this.chkEnabledIndeterminate.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.chkEnabledIndeterminate.Location = new System.Drawing.Point(240, 88);
			this.chkEnabledIndeterminate.Name = "chkEnabledIndeterminate";
			this.chkEnabledIndeterminate.Size = new System.Drawing.Size(120, 24);
			this.chkEnabledIndeterminate.TabIndex = 59;
			this.chkEnabledIndeterminate.Text = "Enabled Inbetween";
			this.chkEnabledIndeterminate.ThreeState = true;
			// 
			// CheckBox1
			// 
			this.CheckBox1.Checked = true;
			this.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked;
			this.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.CheckBox1.Location = new System.Drawing.Point(240, 64);
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.Size = new System.Drawing.Size(120, 24);
			this.CheckBox1.TabIndex = 58;
			this.CheckBox1.Text = "Enabled Selected";
			// 
			// CheckBox4
			// 
			this.CheckBox4.Enabled = false;
			this.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.CheckBox4.Location = new System.Drawing.Point(240, 112);
			this.CheckBox4.Name = "CheckBox4";
			this.CheckBox4.Size = new System.Drawing.Size(120, 24);
			this.CheckBox4.TabIndex = 60;
			this.CheckBox4.Text = "Disabled";
			// 
			// chkEnabled
			// 
			this.chkEnabled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.chkEnabled.Location = new System.Drawing.Point(240, 40);
			this.chkEnabled.Name = "chkEnabled";
			this.chkEnabled.Size = new System.Drawing.Size(120, 24);
			this.chkEnabled.TabIndex = 57;
			this.chkEnabled.Text = "Enabled";
			// 
			// TrackBar6
			// 
			this.TrackBar6.AutoSize = false;
			this.TrackBar6.Location = new System.Drawing.Point(358, 258);
			this.TrackBar6.Name = "TrackBar6";
			this.TrackBar6.Size = new System.Drawing.Size(128, 40);
			this.TrackBar6.TabIndex = 56;
			this.TrackBar6.TickStyle = System.Windows.Forms.TickStyle.Both;
			this.TrackBar6.Value = 5;
			// 
			// TrackBar5
			// 
			this.TrackBar5.AutoSize = false;
			this.TrackBar5.Location = new System.Drawing.Point(358, 304);
			this.TrackBar5.Name = "TrackBar5";
			this.TrackBar5.Size = new System.Drawing.Size(136, 36);
			this.TrackBar5.TabIndex = 55;
			this.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.TopLeft;
			this.TrackBar5.Value = 10;
			// 
			// sbr
			// 
			this.sbr.Location = new System.Drawing.Point(0, 426);
			this.sbr.Name = "sbr";
			this.sbr.Panels.AddRange(new System.Windows.Forms.StatusBarPanel[] {
																					this.sbrSunken,
																					this.sbrFlat,
																					this.sbrRaised});
			this.sbr.ShowPanels = true;
			this.sbr.Size = new System.Drawing.Size(682, 22);
			this.sbr.TabIndex = 39;
			this.sbr.Text = "sbr";
			// 
			// cmdSelected
			// 
			this.cmdSelected.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.cmdSelected.Location = new System.Drawing.Point(8, 96);
			this.cmdSelected.Name = "cmdSelected";
			this.cmdSelected.Size = new System.Drawing.Size(88, 23);
			this.cmdSelected.TabIndex = 43;
			this.cmdSelected.Text = "Selected";
			// 
			// tabs
			// 
			this.tabs.Controls.AddRange(new System.Windows.Forms.Control[] {
																			   this.TabPage2,
																			   this.TabPage3});
			this.tabs.Location = new System.Drawing.Point(8, 192);
			this.tabs.Name = "tabs";
			this.tabs.SelectedIndex = 0;
			this.tabs.Size = new System.Drawing.Size(224, 144);
			this.tabs.TabIndex = 49;
			// 
			// TabPage2
			// 
			this.TabPage2.Controls.AddRange(new System.Windows.Forms.Control[] {
																				   this.treeView1});
			this.TabPage2.Location = new System.Drawing.Point(4, 22);
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Size = new System.Drawing.Size(216, 118);
			this.TabPage2.TabIndex = 1;
			this.TabPage2.Text = "SkinEngine";
			this.TabPage2.Visible = false;
			// 
			// treeView1
			// 
			this.treeView1.ImageList = this.iml;
			this.treeView1.Location = new System.Drawing.Point(18, 12);
			this.treeView1.Name = "treeView1";
			this.treeView1.Nodes.AddRange(new System.Windows.Forms.TreeNode[] {
																				  new System.Windows.Forms.TreeNode("Item", new System.Windows.Forms.TreeNode[] {
																																									 new System.Windows.Forms.TreeNode("Item")}),
																				  new System.Windows.Forms.TreeNode("Item", new System.Windows.Forms.TreeNode[] {
																																									 new System.Windows.Forms.TreeNode("Item")}),
																				  new System.Windows.Forms.TreeNode("Node0"),
																				  new System.Windows.Forms.TreeNode("Node1"),
																				  new System.Windows.Forms.TreeNode("Node2"),
																				  new System.Windows.Forms.TreeNode("Node3"),
																				  new System.Windows.Forms.TreeNode("Node4"),
																				  new System.Windows.Forms.TreeNode("Node5"),
																				  new System.Windows.Forms.TreeNode("Node6", new System.Windows.Forms.TreeNode[] {
																																									  new System.Windows.Forms.TreeNode("Node10", new System.Windows.Forms.TreeNode[] {
																																																										   new System.Windows.Forms.TreeNode("Node11", new System.Windows.Forms.TreeNode[] {
																																																																															new System.Windows.Forms.TreeNode("Node12", new System.Windows.Forms.TreeNode[] {
																																																																																																 new System.Windows.Forms.TreeNode("Node13", new System.Windows.Forms.TreeNode[] {
																																																																																																																					  new System.Windows.Forms.TreeNode("Node14", new System.Windows.Forms.TreeNode[] {
																																																																																																																																						   new System.Windows.Forms.TreeNode("Node15", new System.Windows.Forms.TreeNode[] {
																																																																																																																																																								new System.Windows.Forms.TreeNode("Node16", new System.Windows.Forms.TreeNode[] {
																																																																																																																																																																					 new System.Windows.Forms.TreeNode("Node17")})})})})})})})}),
																				  new System.Windows.Forms.TreeNode("Node7"),
																				  new System.Windows.Forms.TreeNode("Node8"),
																				  new System.Windows.Forms.TreeNode("Node9")});
			this.treeView1.Size = new System.Drawing.Size(178, 96);
			this.treeView1.TabIndex = 64;
			// 
			// TabPage3
			// 
			this.TabPage3.Location = new System.Drawing.Point(4, 22);
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Size = new System.Drawing.Size(216, 118);
			this.TabPage3.TabIndex = 2;
			this.TabPage3.Text = "Technology";
			this.TabPage3.Visible = false;
			// 
			// comboDisabled
			// 
			this.comboDisabled.Enabled = false;
			this.comboDisabled.Location = new System.Drawing.Point(8, 160);
			this.comboDisabled.Name = "comboDisabled";
			this.comboDisabled.Size = new System.Drawing.Size(88, 21);
			this.comboDisabled.TabIndex = 48;
			this.comboDisabled.Text = "Disabled";
			// 
			// TrackBar4
			// 
			this.TrackBar4.AutoSize = false;
			this.TrackBar4.Location = new System.Drawing.Point(128, 382);
			this.TrackBar4.Maximum = 255;
			this.TrackBar4.Name = "TrackBar4";
			this.TrackBar4.Size = new System.Drawing.Size(136, 28);
			this.TrackBar4.TabIndex = 54;
			this.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None;
			this.TrackBar4.Scroll += new System.EventHandler(this.TrackBar4_Scroll);
			// 
			// TrackBar1
			// 
			this.TrackBar1.AutoSize = false;
			this.TrackBar1.Location = new System.Drawing.Point(242, 224);
			this.TrackBar1.Name = "TrackBar1";
			this.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical;
			this.TrackBar1.Size = new System.Drawing.Size(30, 104);
			this.TrackBar1.TabIndex = 51;
			this.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None;
			// 
			// TrackBar2
			// 
			this.TrackBar2.AutoSize = false;
			this.TrackBar2.Location = new System.Drawing.Point(276, 224);
			this.TrackBar2.Name = "TrackBar2";
			this.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical;
			this.TrackBar2.Size = new System.Drawing.Size(34, 104);
			this.TrackBar2.TabIndex = 52;
			this.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft;
			this.TrackBar2.Value = 5;
			// 
			// TrackBar3
			// 
			this.TrackBar3.AutoSize = false;
			this.TrackBar3.Location = new System.Drawing.Point(312, 224);
			this.TrackBar3.Name = "TrackBar3";
			this.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical;
			this.TrackBar3.Size = new System.Drawing.Size(36, 104);
			this.TrackBar3.TabIndex = 53;
			this.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both;
			this.TrackBar3.Value = 10;
			// 
			// progressbar
			// 
			this.progressbar.Location = new System.Drawing.Point(240, 192);
			this.progressbar.Maximum = 200;
			this.progressbar.Name = "progressbar";
			this.progressbar.Size = new System.Drawing.Size(240, 23);
			this.progressbar.TabIndex = 50;
			this.progressbar.Value = 100;
			// 
			// comboEnabled
			// 
			this.comboEnabled.Items.AddRange(new object[] {
															  "Solrotix",
															  "SkinEngine",
															  "Technology"});
			this.comboEnabled.Location = new System.Drawing.Point(8, 128);
			this.comboEnabled.Name = "comboEnabled";
			this.comboEnabled.Size = new System.Drawing.Size(88, 21);
			this.comboEnabled.TabIndex = 47;
			this.comboEnabled.Text = "Enabled";
			// 
			// cmdDisabled
			// 
			this.cmdDisabled.Enabled = false;
			this.cmdDisabled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.cmdDisabled.Location = new System.Drawing.Point(8, 64);
			this.cmdDisabled.Name = "cmdDisabled";
			this.cmdDisabled.Size = new System.Drawing.Size(88, 23);
			this.cmdDisabled.TabIndex = 44;
			this.cmdDisabled.Text = "Disabled";
			// 
			// cmdEnabled
			// 
			this.cmdEnabled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.cmdEnabled.Location = new System.Drawing.Point(8, 32);
			this.cmdEnabled.Name = "cmdEnabled";
			this.cmdEnabled.Size = new System.Drawing.Size(88, 23);
			this.cmdEnabled.TabIndex = 42;
			this.cmdEnabled.Text = "Open Skin...";
			this.cmdEnabled.Click += new System.EventHandler(this.cmdEnabled_Click);
			// 
			// groupLabelled
			// 
			this.groupLabelled.Controls.AddRange(new System.Windows.Forms.Control[] {
																						this.radioEnabled,
																						this.radioEnabledSelected});
			this.groupLabelled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.groupLabelled.Location = new System.Drawing.Point(104, 32);
			this.groupLabelled.Name = "groupLabelled";
			this.groupLabelled.Size = new System.Drawing.Size(128, 72);
			this.groupLabelled.TabIndex = 45;
			this.groupLabelled.TabStop = false;
			this.groupLabelled.Text = "Group box";
			// 
			// radioEnabled
			// 
			this.radioEnabled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.radioEnabled.Location = new System.Drawing.Point(8, 16);
			this.radioEnabled.Name = "radioEnabled";
			this.radioEnabled.TabIndex = 16;
			this.radioEnabled.Text = "Enabled";
			// 
			// radioEnabledSelected
			// 
			this.radioEnabledSelected.Checked = true;
			this.radioEnabledSelected.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.radioEnabledSelected.Location = new System.Drawing.Point(8, 40);
			this.radioEnabledSelected.Name = "radioEnabledSelected";
			this.radioEnabledSelected.TabIndex = 17;
			this.radioEnabledSelected.TabStop = true;
			this.radioEnabledSelected.Text = "Enabled Selected";
			// 
			// groupUnlablled
			// 
			this.groupUnlablled.Controls.AddRange(new System.Windows.Forms.Control[] {
																						 this.radioDisabledSelected,
																						 this.radioDisabled});
			this.groupUnlablled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.groupUnlablled.Location = new System.Drawing.Point(104, 112);
			this.groupUnlablled.Name = "groupUnlablled";
			this.groupUnlablled.Size = new System.Drawing.Size(128, 72);
			this.groupUnlablled.TabIndex = 46;
			this.groupUnlablled.TabStop = false;
			this.groupUnlablled.Text = "Disabled";
			// 
			// radioDisabledSelected
			// 
			this.radioDisabledSelected.Checked = true;
			this.radioDisabledSelected.Enabled = false;
			this.radioDisabledSelected.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.radioDisabledSelected.Location = new System.Drawing.Point(8, 40);
			this.radioDisabledSelected.Name = "radioDisabledSelected";
			this.radioDisabledSelected.Size = new System.Drawing.Size(112, 24);
			this.radioDisabledSelected.TabIndex = 19;
			this.radioDisabledSelected.TabStop = true;
			this.radioDisabledSelected.Text = "Disabled Selected";
			// 
			// radioDisabled
			// 
			this.radioDisabled.Enabled = false;
			this.radioDisabled.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.radioDisabled.Location = new System.Drawing.Point(8, 16);
			this.radioDisabled.Name = "radioDisabled";
			this.radioDisabled.TabIndex = 18;
			this.radioDisabled.Text = "Disabled";
			// 
			// listBox1
			// 
			this.listBox1.Items.AddRange(new object[] {
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item"});
			this.listBox1.Location = new System.Drawing.Point(370, 38);
			this.listBox1.MultiColumn = true;
			this.listBox1.Name = "listBox1";
			this.listBox1.Size = new System.Drawing.Size(296, 69);
			this.listBox1.TabIndex = 64;
			// 
			// listBox2
			// 
			this.listBox2.Items.AddRange(new object[] {
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item",
														  "text item"});
			this.listBox2.Location = new System.Drawing.Point(372, 114);
			this.listBox2.Name = "listBox2";
			this.listBox2.Size = new System.Drawing.Size(100, 69);
			this.listBox2.TabIndex = 67;
			// 
			// listView1
			// 
			this.listView1.Items.AddRange(new System.Windows.Forms.ListViewItem[] {
																					  listViewItem121,
																					  listViewItem122,
																					  listViewItem123,
																					  listViewItem124,
																					  listViewItem125,
																					  listViewItem126,
																					  listViewItem127,
																					  listViewItem128,
																					  listViewItem129,
																					  listViewItem130,
																					  listViewItem131,
																					  listViewItem132,
																					  listViewItem133,
																					  listViewItem134,
																					  listViewItem135,
																					  listViewItem136,
																					  listViewItem137,
																					  listViewItem138,
																					  listViewItem139,
																					  listViewItem140,
																					  listViewItem141,
																					  listViewItem142});
			this.listView1.LargeImageList = this.imageList1;
			this.listView1.Location = new System.Drawing.Point(490, 118);
			this.listView1.Name = "listView1";
			this.listView1.Size = new System.Drawing.Size(176, 92);
			this.listView1.TabIndex = 68;
			this.listView1.SelectedIndexChanged += new System.EventHandler(this.listView1_SelectedIndexChanged);
			// 
			// imageList1
			// 
			this.imageList1.ImageSize = new System.Drawing.Size(32, 32);
			this.imageList1.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("imageList1.ImageStream")));
			this.imageList1.TransparentColor = System.Drawing.Color.Transparent;
			// 
			// listView2
			// 
			this.listView2.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
																						this.columnHeader1,
																						this.columnHeader2});
			this.listView2.Items.AddRange(new System.Windows.Forms.ListViewItem[] {
																					  listViewItem143,
																					  listViewItem144,
																					  listViewItem145,
																					  listViewItem146,
																					  listViewItem147,
																					  listViewItem148,
																					  listViewItem149,
																					  listViewItem150,
																					  listViewItem151,
																					  listViewItem152,
																					  listViewItem153,
																					  listViewItem154,
																					  listViewItem155,
																					  listViewItem156,
																					  listViewItem157,
																					  listViewItem158,
																					  listViewItem159,
																					  listViewItem160,
																					  listViewItem161,
																					  listViewItem162,
																					  listViewItem163,
																					  listViewItem164});
			this.listView2.LargeImageList = this.imageList1;
			this.listView2.Location = new System.Drawing.Point(504, 226);
			this.listView2.Name = "listView2";
			this.listView2.Size = new System.Drawing.Size(160, 188);
			this.listView2.SmallImageList = this.iml;
			this.listView2.TabIndex = 69;
			this.listView2.View = System.Windows.Forms.View.Details;
			// 
			// columnHeader1
			// 
			this.columnHeader1.Width = 100;
			// 
			// textBox1
			// 
			this.textBox1.Location = new System.Drawing.Point(22, 350);
			this.textBox1.Name = "textBox1";
			this.textBox1.Size = new System.Drawing.Size(204, 20);
			this.textBox1.TabIndex = 70;
			this.textBox1.Text = "textBox1";
			// 
			// hScrollBar1
			// 
			this.hScrollBar1.Location = new System.Drawing.Point(302, 360);
			this.hScrollBar1.Name = "hScrollBar1";
			this.hScrollBar1.Size = new System.Drawing.Size(190, 16);
			this.hScrollBar1.TabIndex = 71;
			// 
			// progressBar1
			// 
			this.progressBar1.Location = new System.Drawing.Point(302, 384);
			this.progressBar1.Name = "progressBar1";
			this.progressBar1.Size = new System.Drawing.Size(192, 12);
			this.progressBar1.TabIndex = 72;
			this.progressBar1.Value = 44;
			// 
			// openFileDialog1
			// 
			this.openFileDialog1.Filter = "All Skins|*.skin;*.msstyles";
			// 
			// label1
			// 
			this.label1.AutoSize = true;
			this.label1.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.label1.Location = new System.Drawing.Point(20, 390);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(97, 16);
			this.label1.TabIndex = 73;
			this.label1.Text = "Change skin HUE:";
			// 
			// button1
			// 
			this.button1.FlatStyle = System.Windows.Forms.FlatStyle.System;
			this.button1.Location = new System.Drawing.Point(362, 228);
			this.button1.Name = "button1";
			this.button1.Size = new System.Drawing.Size(110, 22);
			this.button1.TabIndex = 74;
			this.button1.Text = "Second Form";
			this.button1.Click += new System.EventHandler(this.button1_Click);
			// 
			// Form1
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 13);
			this.ClientSize = new System.Drawing.Size(682, 448);
			this.Controls.AddRange(new System.Windows.Forms.Control[] {
																		  this.button1,
																		  this.label1,
																		  this.progressBar1,
																		  this.hScrollBar1,
																		  this.textBox1,
																		  this.listView2,
																		  this.listView1,
																		  this.listBox2,
																		  this.listBox1,
																		  this.CheckBox3,
																		  this.chkEnabledIndeterminate,
																		  this.CheckBox1,
																		  this.CheckBox4,
																		  this.chkEnabled,
																		  this.TrackBar6,
																		  this.TrackBar5,
																		  this.sbr,
																		  this.cmdSelected,
																		  this.tabs,
																		  this.comboDisabled,
																		  this.TrackBar4,
																		  this.TrackBar1,
																		  this.TrackBar2,
																		  this.TrackBar3,
																		  this.progressbar,
																		  this.comboEnabled,
																		  this.cmdDisabled,
																		  this.cmdEnabled,
																		  this.groupLabelled,
																		  this.groupUnlablled,
																		  this.toolbar,
																		  this.CheckBox2});
			this.Name = "Form1";
			this.Text = "SkinEngine C# Demo";
			this.Load += new System.EventHandler(this.Form1_Load);
			this.Closed += new System.EventHandler(this.Form1_Closed);
			((System.ComponentModel.ISupportInitialize)(this.sbrFlat)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.sbrRaised)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.sbrSunken)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar6)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar5)).EndInit();
			this.tabs.ResumeLayout(false);
			this.TabPage2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.TrackBar4)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar2)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.TrackBar3)).EndInit();
			this.groupLabelled.ResumeLayout(false);
			this.groupUnlablled.ResumeLayout(false);
			this.ResumeLayout(false);
			
		}
		#endregion
		
		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		static void Main() 
		{
			// Form1 is the main form, and closing it ends the message loop.
			Application.Run(new Form1());
		}
		
		private void Form1_Closed(object sender, EventArgs e)
		{
			// This runs only when the main window closes. Application.Run returns then, so the
			// engine is shut down once per run.
			SkinEngine.SkinEngine.TerminateSkinEngine();
		}
		
		private void Form1_Load(object sender, System.EventArgs e)
		{
		}
		
		private void listView1_SelectedIndexChanged(object sender, System.EventArgs e)
		{
		}
		
		private void cmdEnabled_Click(object sender, System.EventArgs e)
		{
			// A cancelled dialog leaves the current skin and hue as they are.
			if (openFileDialog1.ShowDialog () == DialogResult.OK) 
			{
				// The chosen file is loaded into the same engine instance configured in
				// InitializeComponent and replaces the skin set there.
				skinEngine1.LoadSkinFile(openFileDialog1.FileName);
				// Puts the hue slider back at its start for the newly loaded skin. Setting Value
				// from code does not raise Scroll, so this sends no hue change to the engine.
				TrackBar4.Value = 0;
			}
		}
		
		private void TrackBar4_Scroll(object sender, System.EventArgs e)
		{
			// The slider's range is 0 to 255, and its value goes to the engine unchanged.
			skinEngine1.ChangeSkinHueNet(TrackBar4.Value);
		}
		
		private void button1_Click(object sender, System.EventArgs e)
		{
			// Each click opens another modeless window with no owner. Show returns at once, so
			// several can be open together.
			new Form2().Show();
		}
	}
}
