/*
 * Wraps a native skinning library as a WinForms component: setting FileName initializes the
 * engine, loads the skin file and applies it, and LicenseKey forwards a key to the library. Every
 * instance method skips the native call while the component is in design mode, so the designer
 * never touches the library. When a skin is applied, a managed callback is registered that answers
 * the library's queries of kind 1 by turning a window handle into the owning control's
 * namespace-qualified type name. The static TerminateSkinEngine disables and then frees the engine
 * without any design-mode check.
 */
using System; 
using System.ComponentModel; 
using System.Drawing; 
using System.Runtime.InteropServices; 
using System.Windows.Forms;

#pragma warning disable 1591

namespace SkinEngine 

{ 
    [ToolboxBitmapAttribute(typeof(SkinEngine), "SkinEngine.png")] 
    public class SkinEngine : System.ComponentModel.Component 
    { 
        internal string sFileName = null; 
        internal string licKey = null; 
        internal static string classname = null;
        /// <summary>
        /// Holds the delegate handed to the native library so it stays referenced as long as this
        /// component does; a new one replaces it on each apply.
        /// </summary>
        internal SECallback callback;

        #region DLL Import Declarations
        // definitions from dll
        [DllImport("skinengine.dll")]
        private static extern void InitSkinEngine();
        
        [DllImport("skinengine.dll")]
        private static extern void FreeSkinEngine();
        
        [DllImport("skinengine.dll")]
        private static extern void ApplySkinEngine();
        
        [DllImport("skinengine.dll")]
        private static extern void DisableSkinEngine();
        
        [DllImport("skinengine.dll")]
        private static extern void LoadSkinFromFile(string src);
        
        [DllImport("skinengine.dll")]
        private static extern void ChangeSkinHue(int Value);
        
        [DllImport("skinengine.dll")]
        private static extern void ChangeSkinLum(int Value);
        
        [DllImport("skinengine.dll")]
        private static extern void ProvideLicenseKey(string key);
        
        [DllImport("skinengine.dll")]
        static extern void SetSkinEngineCallback(SECallback cb);
        #endregion

        #region Internal Methods
        // internal callback for cpp-based skin engine
        internal static string SkinEngineCallBackNet(int kind, int param1, int param2)
        {
            // Only kind 1 is answered: param1 is read as a window handle, and any other kind
            // returns null.
            if (kind == 1)
            {
                Control c = Control.FromHandle((IntPtr)param1);
                // FromHandle gives null for a handle with no managed control, and then null is
                // returned.
                if (c != null)
                {
                    // For a Button this yields "System.Windows.Forms.Button"; the static field is
                    // overwritten on every call and is shared by all instances.
                    SkinEngine.classname = c.GetType().Namespace + "." + c.GetType().Name;
                    return SkinEngine.classname;
                }
            }
            return null;
        }
        #endregion

        #region Public Static Methods
        /// <summary>
        /// Disables before freeing, and runs even in design mode because it is static.
        /// </summary>
        public static void TerminateSkinEngine()
        {
            DisableSkinEngine();
            FreeSkinEngine();
        }
        #endregion

        #region Public Methods
        public void InitSkinEngineNet()
        {
            if(this.DesignMode == false)
            {
                InitSkinEngine();
            }
        }

        public void FreeSkinEngineNet()
        {
            if(this.DesignMode == false)
            {
                // free cb
                SetSkinEngineCallback(null);
                
                // The callback is cleared first, so the library is given null before it is freed.
                FreeSkinEngine();
            }
        }

        public void ApplySkinEngineNet()
        {
            if(this.DesignMode == false)
            {
                // allocate cb
                callback = new SECallback(SkinEngineCallBackNet);

                // pass cb on to dll
                SetSkinEngineCallback(callback);

                ApplySkinEngine();
            }
        }

        public void DisableSkinEngineNet()
        {
            if(this.DesignMode == false)
            {
                DisableSkinEngine();
            }
        }

        public void ChangeSkinHueNet(int Value)
        {
            if(this.DesignMode == false)
            {
                ChangeSkinHue(Value);
            }
        }

        public void ChangeSkinLumNet(int Value)
        {
            if(this.DesignMode == false)
            {
                ChangeSkinLum(Value);
            }
        }

        public void ProvideLicenseKeyNet(string Value)
        {
            if(this.DesignMode == false)
            {
                ProvideLicenseKey(Value);
            }
        }

        public void LoadSkinFile(string src)
        {
            if (this.DesignMode == false)
            {
                LoadSkinFromFile(src);
            }
        }
        #endregion

        #region Public Properties
        public string FileName
        {
            get
            {
                return sFileName;
            }
            set
            {
                // Assigning the current value again does nothing; a new value runs init, load and
                // apply in that order, so init is repeated on each change.
                if (sFileName != value)
                {
                    sFileName = value;

                    // Load Skin
                    this.InitSkinEngineNet();
                    this.LoadSkinFile(sFileName);
                    this.ApplySkinEngineNet();
                }
            }
        }

        public string LicenseKey
        {
            get
            {
                return licKey;
            }
            set
            {
                licKey = value;
                // The key is stored even in design mode, but it reaches the library only at run
                // time, and it is forwarded again on every assignment.
                this.ProvideLicenseKeyNet(value);
            }
        }
        #endregion
    }

    /// <summary>
    /// Signature of the callback the native library invokes; kind selects the query and the two
    /// ints carry its arguments.
    /// </summary>
    internal delegate string SECallback(int kind, int param1, int param2);
}
