/*
 * Each test runs the real program: Main starts on an STA thread, the steps act on the open Form1
 * once the message loop first goes idle, and Start rethrows their failure on the test thread after
 * Main returns.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

namespace WindowsApplication1.Tests
{
	public class Form1Tests
	{
		// Starts the program through its Main on a thread of its own, runs the steps once Form1 is
		// up, closes what they left open and waits for Main to return.
		static void Start(Action<Form1> steps)
		{
			Exception failure = null;
			var program = new Thread(() =>
			{
				// Handler exceptions propagate rather than opening the error dialog, which would
				// leave the thread waiting.
				Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException);
				EventHandler idle = null;
				idle = (s, e) =>
				{
					// Unsubscribing first makes the steps run on the first idle only.
					Application.Idle -= idle;
					try { steps(Application.OpenForms.OfType<Form1>().Single()); }
					catch (Exception ex) { failure = ex; }
					// Closing in reverse order of opening leaves Form1, the main form, for last;
					// closing it ends Application.Run and so Main.
					foreach (var open in Application.OpenForms.Cast<Form>().Reverse().ToList())
						open.Close();
				};
				Application.Idle += idle;
				// Main is private, so it is found through reflection, and Invoke blocks here until
				// the message loop ends.
				typeof(Program).GetMethod("Main", BindingFlags.NonPublic | BindingFlags.Static).Invoke(null, null);
			});
			program.SetApartmentState(ApartmentState.STA);
			program.Start();
			Assert.True(program.Join(60000), "the program did not end: is a window left waiting?");
			if (failure != null)
				System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw();
		}

		[Fact]
		public void StartShowsBothPanesTheMenusAndTheButtons()
		{
			Start(f =>
			{
				Assert.True(f.Visible);
				Assert.True(f.localwb.Visible && f.xboxwb.Visible);
				Assert.Equal(new[] { "File", "Edit", "Settings", "Info" }, f.MenuStrip1.Items.Cast<ToolStripItem>().Select(i => i.Text));
				Assert.True(f.Button1.Visible && f.Button2.Visible && f.Button3.Visible);
			});
		}

		[Fact]
		public void WebBrowserShowsTheOneForm2UntilItIsClosed()
		{
			Start(f =>
			{
				f.WebBrowserToolStripMenuItem.PerformClick();
				var browser = My.MyProject.Forms.Form2;
				Assert.True(browser.Visible);
				f.WebBrowserToolStripMenuItem.PerformClick();
				Assert.Same(browser, My.MyProject.Forms.Form2);
				// Form1 plus one Form2: the second click added no window.
				Assert.Equal(2, Application.OpenForms.Count);
				browser.Close();
				f.WebBrowserToolStripMenuItem.PerformClick();
				Assert.NotSame(browser, My.MyProject.Forms.Form2);
				Assert.True(My.MyProject.Forms.Form2.Visible);
			});
		}

		[Fact]
		public void ExitEndsTheProgram()
		{
			Start(f =>
			{
				f.ExitToolStripMenuItem.PerformClick();
				Assert.True(f.IsDisposed);
			});
		}
	}
}
