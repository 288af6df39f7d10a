/*
 * Tests that drive Form1 as a user would, then check what reached the skin library by reading the
 * lines in the trace file. Start clears the trace before it creates and shows the form, so the
 * first test sees the startup calls in order. Later tests clear the trace again just before an
 * action, so they see only that action's calls. Answer must be armed before a click that opens a
 * modal dialog, because PerformClick does not return until that dialog closes.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using dotnet_cs;
using Xunit;

namespace SkinEngine.Tests
{
	/// <summary>
	/// The C# demo's jobs, through Form1 as Main creates it.
	/// </summary>
	public class Form1Tests
	{
		/// <summary>
		/// Presses a key on a control as the message loop delivers it: pre-processing first
		/// (dialog keys such as Enter and Escape), then the control's own window procedure.
		/// </summary>
		static void Press(Control control, Keys key)
		{
			Message m = Message.Create(control.Handle, 0x100, (IntPtr)key, IntPtr.Zero);
			if (!control.PreProcessMessage(ref m))
			{
				// WndProc is protected, so it is called through reflection, and only when
				// pre-processing left the key unhandled, as the message loop would do.
				typeof(Control).GetMethod("WndProc", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(control, new object[] { m });
			}
		}

		/// <summary>
		/// Once a modal dialog is open, types text into its focused field (when text is given)
		/// and presses the key.
		/// </summary>
		static void Answer(string text, Keys key)
		{
			// A Windows Forms timer ticks on the UI thread, so it still fires inside the nested
			// message loop of a modal dialog that PerformClick is blocked on.
			var timer = new Timer { Interval = 50 };
			timer.Tick += delegate
			{
				// Until a modal form is open, each tick does nothing and the timer keeps ticking.
				Form dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Modal);
				if (dialog != null)
				{
					// Disposing first stops further ticks, so the dialog gets only one answer.
					timer.Dispose();
					if (text != null)
					{
						// The focused control is taken as the file name field; null text leaves it
						// as it is.
						dialog.ActiveControl.Text = text;
					}
					Press(dialog.ActiveControl, key);
				}
			};
			timer.Start();
		}

		static Form1 Start()
		{
			Trace.Clear();
			var form = new Form1();
			form.Show();
			return form;
		}

		[Fact]
		public void StartShowsAllControlsAndHandsSkinAndKeyToTheEngine()
		{
			using (Form1 form = Start())
			{
				Assert.True(form.Visible);
				Assert.Equal("SkinEngine C# Demo", form.Text);
				// Counts only the form's direct children, not controls nested inside containers.
				Assert.Equal(32, form.Controls.Count);
				Assert.Equal(new[] {
					"skinengine: InitSkinEngine",
					@"skinengine: LoadSkinFromFile ..\\skins\\aqua.skin",
					"skinengine: SetSkinEngineCallback set",
					"skinengine: ApplySkinEngine",
					"skinengine: ProvideLicenseKey demo" }, Trace.Lines());
			}
		}

		[Fact]
		public void OpenSkinLoadsTheChosenFileAndCancelChangesNothing()
		{
			string skin = Path.Combine(Path.GetTempPath(), "blue.skin");
			File.WriteAllText(skin, "");
			using (Form1 form = Start())
			{
				// The test treats cmdEnabled as the button that opens a skin file.
				var hue = (TrackBar)form.Controls["TrackBar4"];
				var open = (Button)form.Controls["cmdEnabled"];
				hue.Value = 100;
				Trace.Clear();
				Answer(skin, Keys.Enter);
				open.PerformClick();
				Assert.Equal(new[] { "skinengine: LoadSkinFromFile " + skin }, Trace.Lines());
				// Loading a skin resets the hue slider to 0; the cancelled second load leaves it
				// at 100.
				Assert.Equal(0, hue.Value);

				hue.Value = 100;
				Trace.Clear();
				Answer(null, Keys.Escape);
				open.PerformClick();
				Assert.Empty(Trace.Lines());
				Assert.Equal(100, hue.Value);
			}
		}

		[Fact]
		public void HueSliderSendsItsValue()
		{
			using (Form1 form = Start())
			{
				Trace.Clear();
				// End moves the slider to its maximum, and the expected value shows that the
				// maximum is 255.
				Press(form.Controls["TrackBar4"], Keys.End);
				Assert.Equal(new[] { "skinengine: ChangeSkinHue 255" }, Trace.Lines());
			}
		}

		[Fact]
		public void SecondFormOpensANewWindowOnEachClick()
		{
			using (Form1 form = Start())
			{
				var second = (Button)form.Controls["button1"];
				second.PerformClick();
				second.PerformClick();
				Form2[] opened = Application.OpenForms.OfType<Form2>().ToArray();
				Assert.Equal(2, opened.Length);
				Assert.All(opened, f => Assert.True(f.Visible));
				foreach (Form2 f in opened)
				{
					// Closing these windows keeps them out of Application.OpenForms for later
					// tests.
					f.Close();
				}
			}
		}

		[Fact]
		public void ClosingTheMainWindowDisablesAndFreesTheEngineAndEndsMain()
		{
			Trace.Clear();
			var timer = new Timer { Interval = 50 };
			timer.Tick += delegate
			{
				timer.Dispose();
				Application.OpenForms.OfType<Form1>().Single().Close();
			};
			timer.Start();
			// Invoke blocks until Main returns, which happens once the timer closes the main
			// window and the message loop ends.
			typeof(Form1).Assembly.EntryPoint.Invoke(null, null);
			// Skip(5) drops the five startup lines checked in the first test, leaving only the
			// shutdown calls.
			Assert.Equal(new[] { "skinengine: DisableSkinEngine", "skinengine: FreeSkinEngine" }, Trace.Lines().Skip(5));
			Assert.Empty(Application.OpenForms.OfType<Form1>());
		}
	}
}
