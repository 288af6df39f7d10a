/*
 * Tests that drive the SkinEngine component directly and check which library calls it makes, and
 * in what order. Setting the same FileName a second time makes no call, but every LicenseKey set
 * is forwarded. Freeing clears the callback before freeing, and terminating disables before
 * freeing. With a DesignSite attached, the component reports design mode and nothing reaches the
 * library.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using Xunit;

namespace SkinEngine.Tests
{
	public class SkinEngineTests
	{
		/// <summary>
		/// A site that tells the component it is hosted in a designer.
		/// </summary>
		class DesignSite : ISite
		{
			/// <summary>
			/// Only DesignMode matters here; the other members just satisfy ISite with empty
			/// values.
			/// </summary>
			public IComponent Component { get; set; }
			public IContainer Container { get { return null; } }
			public bool DesignMode { get { return true; } }
			public string Name { get; set; }
			public object GetService(Type serviceType) { return null; }
		}

		[Fact]
		public void FileNameInitsLoadsAndAppliesOnceForTheSameName()
		{
			var engine = new SkinEngine();
			Trace.Clear();
			engine.FileName = "first.skin";
			Assert.Equal(new[] {
				"skinengine: InitSkinEngine",
				"skinengine: LoadSkinFromFile first.skin",
				"skinengine: SetSkinEngineCallback set",
				"skinengine: ApplySkinEngine" }, Trace.Lines());
			// The first FileName set also stores the callback delegate that it passed to the
			// library.
			Assert.NotNull(engine.callback);

			Trace.Clear();
			engine.FileName = "first.skin";
			Assert.Empty(Trace.Lines());
			Assert.Equal("first.skin", engine.FileName);
		}

		[Fact]
		public void LicenseKeyIsForwardedOnEverySet()
		{
			var engine = new SkinEngine();
			Trace.Clear();
			engine.LicenseKey = "key";
			engine.LicenseKey = "key";
			Assert.Equal(new[] { "skinengine: ProvideLicenseKey key", "skinengine: ProvideLicenseKey key" }, Trace.Lines());
			Assert.Equal("key", engine.LicenseKey);
		}

		[Fact]
		public void FreeClearsTheCallbackFirstAndTerminateDisablesFirst()
		{
			Trace.Clear();
			new SkinEngine().FreeSkinEngineNet();
			Assert.Equal(new[] { "skinengine: SetSkinEngineCallback null", "skinengine: FreeSkinEngine" }, Trace.Lines());

			Trace.Clear();
			SkinEngine.TerminateSkinEngine();
			Assert.Equal(new[] { "skinengine: DisableSkinEngine", "skinengine: FreeSkinEngine" }, Trace.Lines());
		}

		[Fact]
		public void HueAndLuminosityReachTheEngine()
		{
			var engine = new SkinEngine();
			Trace.Clear();
			engine.ChangeSkinHueNet(200);
			engine.ChangeSkinLumNet(-40);
			Assert.Equal(new[] { "skinengine: ChangeSkinHue 200", "skinengine: ChangeSkinLum -40" }, Trace.Lines());
		}

		[Fact]
		public void InDesignModeNoNativeCallIsMade()
		{
			var engine = new SkinEngine();
			// Assigning a site whose DesignMode is true puts the component in design mode.
			engine.Site = new DesignSite { Component = engine };
			Trace.Clear();
			engine.FileName = "design.skin";
			engine.LicenseKey = "key";
			engine.ChangeSkinHueNet(1);
			engine.ChangeSkinLumNet(1);
			engine.DisableSkinEngineNet();
			engine.FreeSkinEngineNet();
			Assert.Empty(Trace.Lines());
			Assert.Equal("design.skin", engine.FileName);
		}

		[Fact]
		public void CallbackNamesTheControlOfAHandleForKindOneOnly()
		{
			using (var label = new Label())
			{
				// Reading Handle creates the window, and the callback takes the handle as an int.
				int handle = label.Handle.ToInt32();
				Assert.Equal("System.Windows.Forms.Label", SkinEngine.SkinEngineCallBackNet(1, handle, 0));
				// Kind 2 returns null even for a valid handle, so only kind 1 resolves a name.
				Assert.Null(SkinEngine.SkinEngineCallBackNet(2, handle, 0));
			}
			// A zero handle belongs to no control, so the callback returns null.
			Assert.Null(SkinEngine.SkinEngineCallBackNet(1, 0, 0));
		}
	}
}
