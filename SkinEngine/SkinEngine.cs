using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms; 
using System.Runtime.InteropServices;


namespace SkinEngine
{
	///<summary>
	///Manage dynamic change of skins
	///</summary>
	internal delegate string SECallback(int kind, int param1, int param2);

	///<summary>
	///Define the toolbox icon of the SkinEngine component
	///</summary>
	[ToolboxBitmap(typeof(SkinEngine), "SkinEngine.png")]
	public class SkinEngine : System.ComponentModel.Component
	{
		internal string sFileName = null;
		internal string licKey = null;
		internal static string classname = null;
		internal SECallback callback = null;
		
		/// <summary>
		/// Call default constructor
		/// </summary>
		public SkinEngine()
		{			
		}
		
		[DllImport("skinengine.dll", EntryPoint="InitSkinEngine")]
		static extern void InitSkinEngine();
		///<summary>
		/// Init SkinEngine
		///</summary>
        public void InitSkinEngineNet()
        {
			// Native calls are skipped in the designer so that loading the component in Visual
			// Studio never loads the skin library.
			if (!this.DesignMode)
			{
				InitSkinEngine();
			}
        }
		
		[DllImport("skinengine.dll", EntryPoint="FreeSkinEngine")]
		static extern void FreeSkinEngine();
		///<summary>
		/// Free SkinEngine
		///</summary>
		public void FreeSkinEngineNet()
		{
			if (!this.DesignMode)
			{
				// The callback is cleared before freeing so native code stops calling into a
				// managed delegate once the library is released.
				SetSkinEngineCallback(null);
				FreeSkinEngine();
			}
		}

		[DllImport("skinengine.dll", EntryPoint="ApplySkinEngine")]
		static extern void ApplySkinEngine();
		///<summary>
		/// Apply Skin to all objects created after a call
		/// to this function
		///</summary>
		public void ApplySkinEngineNet()
		{
			if (!this.DesignMode)
			{
				// The delegate is kept in a field so the garbage collector cannot reclaim it while
				// native code still holds the callback pointer.
				this.callback = new SECallback(SkinEngineCallBackNet);
				SetSkinEngineCallback(this.callback);
				ApplySkinEngine();
			}
		}
		
		[DllImport("skinengine.dll", EntryPoint="DisableSkinEngine")]
		static extern void DisableSkinEngine();
		///<summary>
		/// Disable new drawing events
		///</summary>
		public void DisableSkinEngineNet()
		{
			if (!this.DesignMode)
			{
				DisableSkinEngine();
			}
		}


		///<summary>
		/// Terminate SkinEngine - Disable and Free
		///</summary>
		public static void TerminateSkinEngine()
		{
			// This is static and does not check DesignMode, so it always calls into the native
			// library.
			DisableSkinEngine();
			FreeSkinEngine();
		}
		
		[DllImport("skinengine.dll", EntryPoint="LoadSkinFromFile")]
		static extern void LoadSkinFromFile(string src);
		///<summary>
		/// Load Skin from a File
		///</summary>
		public void LoadSkinFile(string src)
		{
			if (!this.DesignMode)
			{
				LoadSkinFromFile(src);
			}
		}

		[DllImport("skinengine.dll", EntryPoint="ChangeSkinHue")]
		static extern void ChangeSkinHue(int Value);
		///<summary>
		/// Change the HUE of a Skin
		///</summary>
		public void ChangeSkinHueNet(int Value)
		{
			if (!this.DesignMode)
			{
				ChangeSkinHue(Value);
			}
		}
		
		[DllImport("skinengine.dll", EntryPoint="ChangeSkinLum")]
		static extern void ChangeSkinLum(int Value);
		///<summary>
		/// Change the luminosity of a Skin
		///</summary>
		public void ChangeSkinLumNet(int Value)
		{
			if (!this.DesignMode)
			{
				ChangeSkinLum(Value);
			}
		}

		[DllImport("skinengine.dll", EntryPoint="ProvideLicenseKey")]
		static extern void ProvideLicenseKey(string key);
		///<summary>
		/// Provide the license key
		///</summary>
		public void ProvideLicenseKeyNet(string Value)
		{
			if (!this.DesignMode)
			{
				ProvideLicenseKey(Value);
			}
		}
		
		[DllImport("skinengine.dll", EntryPoint="SetSkinEngineCallback")]
		static extern void SetSkinEngineCallback(SECallback cb);
		///<summary>
		/// Callback Call
		///</summary>
		///<returns>
		/// Class Name
		///</returns>
		internal static string SkinEngineCallBackNet(int kind, int param1, int param2)
		{
			if (kind == 1)
			{
				// With kind 1, param1 is read as a window handle. Control.FromHandle returns null
				// for windows that are not Windows Forms controls, and those get no class name.
				Control c = Control.FromHandle(new System.IntPtr(param1));
				if (c != null)
				{
					// The class name is the control's namespace plus its type name, for example
					// "MyApp.MainForm". It is cached in a static field, so the last lookup is
					// shared by all instances.
					classname = c.GetType().Namespace + "." + c.GetType().Name;
					return classname;
				}
			}
			
			// Null is returned for any other kind and for unknown handles.
			return null;
		}
		
		///<value>
		///Skin File Name
		///</value>
		public string FileName
		{
			set
			{
				// Assigning the same name again does nothing, so the skin is not reloaded.
				if (this.sFileName != value)
				{
					// The order is init, load, then apply, because applying only affects windows
					// created after the call.
					this.sFileName = value;
					this.InitSkinEngineNet();
					this.LoadSkinFile(this.sFileName);
					this.ApplySkinEngineNet();
				}
			}
			get
			{
				return this.sFileName;
			}
		}
		

		
		///<value>
		///License Key
		///</value>	
		public string LicenseKey
		{
			set
			{
				this.licKey = value;
				this.ProvideLicenseKeyNet(value);
			}
			get
			{
				return this.licKey;
			}
		}
	}
}
