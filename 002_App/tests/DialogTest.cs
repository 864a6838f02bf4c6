using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Utilities;
using App.Dialogs.WindowsMail;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

/// <summary>
/// A test's own archive in a temp folder, and dialogs shown modally as the program shows them,
/// with timers doing what the user would.
/// </summary>
public abstract class DialogTest : IDisposable
{
	protected readonly string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());

	protected DialogTest()
	{
		Directory.CreateDirectory(folder);
		string ini = Path.Combine(folder, "settings.ini");
		File.WriteAllLines(ini, new[] { "[#2906]", "#13199=" + Path.Combine(folder, "db") });
		LicenseValidator.InitializeGlobalState(ini);
	}

	/// <summary>
	/// The forms the test opened through ProjectModule.Forms are disposed, so the next test gets
	/// new ones, as the accessors make them.
	/// </summary>
	public void Dispose()
	{
		ProjectModule.Forms.DisposeForms(null);
		Directory.Delete(folder, true);
	}

	/// <summary>
	/// Shows the dialog and, once it is up and ready, acts on it; message boxes that open on the
	/// way are answered and counted. A failed assertion closes the dialog and fails the test.
	/// </summary>
	protected static DialogResult Show(Form form, Func<bool> ready, Action act, out int messages)
	{
		int shown = 0;
		Exception failure = null;
		Timer answer = new Timer { Interval = 20 };
		answer.Tick += (sender, e) =>
		{
			Form box = Application.OpenForms.Cast<Form>().FirstOrDefault(open => open != form && open.GetType().Assembly == typeof(Form).Assembly);
			if (box != null)
			{
				shown++;
				box.Close();
			}
		};
		DateTime deadline = DateTime.Now.AddSeconds(30);
		Timer user = new Timer { Interval = 20 };
		user.Tick += (sender, e) =>
		{
			if (DateTime.Now > deadline)
			{
				user.Stop();
				failure = new TimeoutException(form.Name + " was not ready in time; visible " + form.Visible);
				form.DialogResult = DialogResult.Abort;
			}
			else if (form.Visible && ready())
			{
				user.Stop();
				try
				{
					act();
				}
				catch (Exception error)
				{
					failure = error;
					form.DialogResult = DialogResult.Abort;
				}
			}
		};
		answer.Start();
		user.Start();
		DialogResult result = form.ShowDialog();
		answer.Dispose();
		user.Dispose();
		messages = shown;
		if (failure != null)
		{
			System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw();
		}
		return result;
	}

	protected static DialogResult Show(Form form, Action act)
	{
		int messages;
		DialogResult result = Show(form, () => true, act, out messages);
		Assert.Equal(0, messages);
		return result;
	}

	/// <summary>
	/// Once a dialog of the type is shown, for instance by a click in the dialog under test,
	/// acts on it.
	/// </summary>
	protected static void WhenShown<T>(Action<T> act) where T : Form
	{
		Timer wait = new Timer { Interval = 20 };
		wait.Tick += (sender, e) =>
		{
			T shown = Application.OpenForms.OfType<T>().FirstOrDefault(open => open.Visible);
			if (shown != null)
			{
				wait.Dispose();
				act(shown);
			}
		};
		wait.Start();
	}
}
