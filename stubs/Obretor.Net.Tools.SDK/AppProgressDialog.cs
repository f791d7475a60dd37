// Stand-in for the vendor's Obretor .NET Tools SDK (not to be had): the small progress window
// that ExpoExcel shows while it works.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Obretor.Net.Tools.SDK.WinControls.GenericDialogs
{
	/// <summary>
	/// A window with three lines: the current action (bold) and two lines of detail. Closing it
	/// by hand does not close it but raises CloseDialogRequested; Close closes it.
	/// </summary>
	public class AppProgressDialog : IDisposable
	{
		private readonly Form _Form;
		private readonly Label _ActionLabel;
		private readonly Label _Line1Label;
		private readonly Label _Line2Label;
		private bool _ClosingByCode;

		public event EventHandler CloseDialogRequested;

		public AppProgressDialog(string title)
		{
			_Form = new Form
			{
				Text = title,
				FormBorderStyle = FormBorderStyle.FixedDialog,
				MaximizeBox = false,
				MinimizeBox = false,
				StartPosition = FormStartPosition.CenterScreen,
				ClientSize = new Size(420, 90),
			};
			_ActionLabel = new Label { Location = new Point(10, 10), Size = new Size(400, 20) };
			_ActionLabel.Font = new Font(_ActionLabel.Font, FontStyle.Bold);
			_Line1Label = new Label { Location = new Point(10, 35), Size = new Size(400, 20) };
			_Line2Label = new Label { Location = new Point(10, 60), Size = new Size(400, 20) };
			_Form.Controls.AddRange(new Control[] { _ActionLabel, _Line1Label, _Line2Label });
			_Form.FormClosing += Form_FormClosing;
		}

		public Control Line2Control
		{
			get { return _Line2Label; }
		}

		public void Show(IWin32Window owner, bool topMost, bool showInTaskbar)
		{
			_Form.TopMost = topMost;
			_Form.ShowInTaskbar = showInTaskbar;
			_Form.Show(owner);
		}

		/// <summary>
		/// Sets the three lines; a null line keeps its text. The window then stays for
		/// waitSeconds, with messages still handled.
		/// </summary>
		public void ReportProgress(string currentAction, string line1, string line2, int waitSeconds = 0)
		{
			if (currentAction != null)
				_ActionLabel.Text = currentAction;
			if (line1 != null)
				_Line1Label.Text = line1;
			if (line2 != null)
				_Line2Label.Text = line2;
			_Form.Refresh();
			DateTime until = DateTime.Now.AddSeconds(waitSeconds);
			while (DateTime.Now < until)
			{
				Application.DoEvents();
				System.Threading.Thread.Sleep(50);
			}
		}

		public void Hide()
		{
			_Form.Hide();
		}

		public void Close()
		{
			_ClosingByCode = true;
			_Form.Close();
		}

		public void Dispose()
		{
			_Form.Dispose();
		}

		private void Form_FormClosing(object sender, FormClosingEventArgs e)
		{
			if (_ClosingByCode || e.CloseReason != CloseReason.UserClosing)
				return;
			e.Cancel = true;
			if (CloseDialogRequested != null)
				CloseDialogRequested(this, EventArgs.Empty);
		}
	}
}
